''' <summary>
''' Form that finds the critical depth for four section shapes. Each button turns slope, discharge
''' and alpha into kc through Kc_de, passes kc with the section dimensions to the matching bisection
''' routine, and writes the root rounded to four places.
''' </summary>
Public Class Tirante_Critico
    Dim g As Double = 9.81

    ''' <summary>kc = α·Q²/(g·cos θ), θ = Atan(S), as FGV computes it.</summary>
    Private Function Kc_de(S As Double, Q As Double, alpha As Double) As Double
        ' For S = 0 the cosine is 1, so α = 1 and Q = 9.81 give kc = 9.81.
        Return alpha * (Q ^ 2) / (g * Math.Cos(Math.Atan(S)))
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox7.Text = Math.Round(Trapecial_TC(Val(TextBox1.Text), Val(TextBox2.Text), Val(TextBox3.Text), Kc_de(Val(TextBox4.Text), Val(TextBox5.Text), Val(TextBox6.Text))), 4)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Circular_TC returns -2 when no root is bracketed, and that value is written here
        ' unchanged.
        TextBox19.Text = Math.Round(Circular_TC(Val(TextBox15.Text), Kc_de(Val(TextBox16.Text), Val(TextBox17.Text), Val(TextBox18.Text))), 4)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox31.Text = Math.Round(Parabola_TC(Val(TextBox27.Text), Kc_de(Val(TextBox28.Text), Val(TextBox29.Text), Val(TextBox30.Text))), 4)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox42.Text = Math.Round(Herradura_TC(Val(TextBox38.Text), Kc_de(Val(TextBox39.Text), Val(TextBox40.Text), Val(TextBox41.Text))), 4)
    End Sub

    Private Sub Coriolis_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button4.Click, Button6.Click, Button8.Click
        Coriolis.Show()
    End Sub
End Class
