Public Class FEV
    Dim g As Double = 9.81

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim b, k, L, q, Qi, S, n, alpha, yt, Qt, xt As Double
        b = Val(TextBox1.Text) : k = Val(TextBox2.Text) : L = Val(TextBox3.Text) : q = Val(TextBox4.Text)
        Qi = Val(TextBox5.Text) : S = Val(TextBox6.Text) : n = Val(TextBox7.Text) : alpha = Val(TextBox8.Text)
        graficas.Close()
        ' The flow is critical at the transition depth: α·Qt²·T = g·A³ gives the discharge there,
        ' and the lateral inflow q places it at xt.
        yt = Trapecial_TC_EV(b, k, q, S, n)
        Qt = Math.Sqrt(g * A_byk_trapecio(b, k, k, yt) ^ 3 / (alpha * T_byk_trapecio(b, k, k, yt)))
        xt = (Qt - Qi) / q
        ' A control outside the channel moves to the nearer end, at the critical depth of the
        ' discharge there.
        If xt < 0 Or xt > L Then
            xt = If(xt < 0, 0, L)
            yt = Trapecial_TC(b, k, k, alpha * (Qi + q * xt) ^ 2 / g)
        End If
        TextBox9.Text = Math.Round(xt, 4)
        TextBox10.Text = Math.Round(yt, 4)
        DataGridView1.Rows.Clear()
        FEV_perfil(b, k, L, xt, yt, q, Qi, n, S)
        graficas.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Manning.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Coriolis.Show()
    End Sub
End Class
