''' <summary>
''' Computes a discharge as Cd·area·√(2·g·head), with g fixed at 9.81. The first button does this
''' for an orifice, using the area, head and Cd typed in. The second does it for a gate, with area
''' b·a, head y1 and Cd from cd_compuerta (fed y1, y3 and a). Any non-numeric box reads as 0 through
''' Val.
''' </summary>
Public Class Compuertas_y_orificios
    Dim g As Double = 9.81

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim A, h, Cd, Q As Double
        A = Val(TextBox1.Text) : h = Val(TextBox2.Text) : Cd = Val(TextBox3.Text)
        Q = Cd * A * Math.Sqrt(2 * g * h)
        TextBox4.Text = Math.Round(Q, 6)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim b, a, y1, y3, Cd, Q As Double
        b = Val(TextBox5.Text) : a = Val(TextBox6.Text) : y1 = Val(TextBox9.Text) : y3 = Val(TextBox10.Text)
        ' cd_compuerta writes Cc, Cv, the kind of discharge and its picture into this window.
        Cd = cd_compuerta(y1, y3, a)
        Q = Cd * b * a * Math.Sqrt(2 * g * y1)
        TextBox11.Text = Math.Round(Cd, 4)
        TextBox12.Text = Math.Round(Q, 6)
    End Sub
End Class
