''' <summary>
''' Form that computes a hydraulic jump for trapezoidal, circular, parabolic and horseshoe sections.
''' Each button reads its text boxes, builds an area-of-depth function for its shape, gets the
''' conjugate depth y2 from the matching Y_conj_ routine, and passes both depths to Mostrar to
''' display y2 and the energy loss. The four Coriolis buttons all open the same form.
''' </summary>
Public Class Salto_Hidraulico
    ''' <summary>
    ''' Shared by the conjugate-depth calls and both energy evaluations, so y2 and ΔE use one
    ''' gravity value.
    ''' </summary>
    Dim g As Double = 9.81

    ''' <summary>Shows y2 and the energy lost in the jump, ΔE = E(y1) - E(y2), with θ = 0.</summary>
    Private Sub Mostrar(A As Func(Of Double, Double), y1 As Double, y2 As Double, Q As Double, alpha As Double, caja_y2 As TextBox, caja_dE As TextBox)
        caja_y2.Text = Math.Round(y2, 4)
        caja_dE.Text = Math.Round(Energia_Esp(A(y1), g, y1, Q, alpha, 0) - Energia_Esp(A(y2), g, y2, Q, alpha, 0), 4)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim b, k, Q, y1 As Double
        b = Val(TextBox1.Text) : k = Val(TextBox2.Text) : Q = Val(TextBox3.Text) : y1 = Val(TextBox4.Text)
        ' Both side slopes receive k, so this tab only models symmetric trapezoids.
        Mostrar(Function(h) A_byk_trapecio(b, k, k, h), y1, Y_conj_Trapecial(b, k, g, y1, Q), Q, Val(TextBox5.Text), TextBox6, TextBox7)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim D, Q, y1 As Double
        D = Val(TextBox8.Text) : Q = Val(TextBox9.Text) : y1 = Val(TextBox10.Text)
        Mostrar(Function(h) A_Dy_circulo(D, h), y1, Y_conj_Circular(D, g, y1, Q), Q, Val(TextBox11.Text), TextBox12, TextBox13)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim k, Q, y1 As Double
        k = Val(TextBox14.Text) : Q = Val(TextBox15.Text) : y1 = Val(TextBox16.Text)
        ' A_yk_parabola takes depth before k, which is the reverse of Y_conj_Parabola's k-first
        ' order.
        Mostrar(Function(h) A_yk_parabola(h, k), y1, Y_conj_Parabola(k, g, y1, Q), Q, Val(TextBox17.Text), TextBox18, TextBox19)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim D, Q, y1 As Double
        D = Val(TextBox20.Text) : Q = Val(TextBox21.Text) : y1 = Val(TextBox22.Text)
        Mostrar(Function(h) A_Dy_herradura(D, h), y1, Y_conj_Herradura(D, g, y1, Q), Q, Val(TextBox23.Text), TextBox24, TextBox25)
    End Sub

    Private Sub Coriolis_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button4.Click, Button6.Click, Button8.Click
        Coriolis.Show()
    End Sub
End Class
