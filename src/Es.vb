''' <summary>
''' Computes specific energy for trapezoidal, circular, parabolic and horseshoe sections, one button
''' each. Each button reads its own boxes and shows three values: the energy at the given depth, the
''' alternate depth ya, and the energy at the critical depth. It then draws the section's curve in
''' its picture box and shows graficasEs again. Before computing, every button closes graficasEs and
''' clears its own table, so that the later drawing and showing start from this run's values.
''' </summary>
Public Class Es
    Dim g As Double = 9.81
    ' The window has no slope box, so the channel is horizontal.
    Dim theta As Double = 0

    ''' <summary>
    ''' Returns a Graphics that draws straight onto the box, already cleared to the box's own
    ''' background, so the previous run's curve is gone before the new one is drawn.
    ''' </summary>
    Private Function Lienzo(caja As PictureBox) As Graphics
        Dim dibujo As Graphics = caja.CreateGraphics()
        dibujo.Clear(caja.BackColor)
        Return dibujo
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim b, k, k1, y, Q, alpha, ya, yc As Double
        b = Val(TextBox1.Text) : k = Val(TextBox2.Text) : k1 = Val(TextBox3.Text) : y = Val(TextBox4.Text) : Q = Val(TextBox5.Text) : alpha = Val(TextBox6.Text)
        ' Closing here lets the Show at the end reopen the window with the new results.
        graficasEs.Close()
        DataGridView5.Rows.Clear()
        TextBox7.Text = Math.Round(Energia_Esp(A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta), 4)
        ya = Y_a_Trapecial(b, g, y, k, k1, Q, alpha, theta)
        TextBox8.Text = Math.Round(ya, 4)
        ' The section solver matches α·Q²/(g·cos θ); with theta 0 the cosine is 1, so Q = 2 and α
        ' = 1 give 4/9.81 ≈ 0.408.
        yc = Trapecial_TC(b, k, k1, alpha * Q ^ 2 / (g * Math.Cos(theta)))
        ' The same energy function is evaluated at yc, so it can be read beside the value at y in
        ' TextBox7.
        TextBox9.Text = Math.Round(Energia_Esp(A_byk_trapecio(b, k, k1, yc), g, yc, Q, alpha, theta), 4)
        Graficacion(Lienzo(PictureBox1), y, g, Q, alpha, y, ya, theta, b, k, k1, PictureBox1.Height, PictureBox1.Width)
        graficasEs.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim D, y, Q, alpha, ya, yc As Double
        D = Val(TextBox10.Text) : y = Val(TextBox11.Text) : Q = Val(TextBox12.Text) : alpha = Val(TextBox13.Text)
        graficasEs.Close()
        DataGridView6.Rows.Clear()
        ' These are the same steps as the trapezoid button, with the area taken from diameter D
        ' and depth y.
        TextBox14.Text = Math.Round(Energia_Esp(A_Dy_circulo(D, y), g, y, Q, alpha, theta), 4)
        ya = Y_a_Circular(D, g, y, Q, alpha, theta)
        TextBox15.Text = Math.Round(ya, 4)
        yc = Circular_TC(D, alpha * Q ^ 2 / (g * Math.Cos(theta)))
        TextBox16.Text = Math.Round(Energia_Esp(A_Dy_circulo(D, yc), g, yc, Q, alpha, theta), 4)
        Graficacion_C(Lienzo(PictureBox2), y, g, Q, alpha, y, ya, theta, D, PictureBox2.Height, PictureBox2.Width)
        graficasEs.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim k, y, Q, alpha, ya, yc As Double
        k = Val(TextBox17.Text) : y = Val(TextBox18.Text) : Q = Val(TextBox19.Text) : alpha = Val(TextBox20.Text)
        graficasEs.Close()
        DataGridView7.Rows.Clear()
        ' The parabola's area comes from depth and k, with the arguments in that order.
        TextBox21.Text = Math.Round(Energia_Esp(A_yk_parabola(y, k), g, y, Q, alpha, theta), 4)
        ya = Y_a_Parabola(k, y, Q, alpha, theta)
        TextBox22.Text = Math.Round(ya, 4)
        yc = Parabola_TC(k, alpha * Q ^ 2 / (g * Math.Cos(theta)))
        TextBox23.Text = Math.Round(Energia_Esp(A_yk_parabola(yc, k), g, yc, Q, alpha, theta), 4)
        Graficacion_P(Lienzo(PictureBox3), y, g, Q, alpha, y, ya, theta, k, PictureBox3.Height, PictureBox3.Width)
        graficasEs.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim D, y, Q, alpha, ya, yc As Double
        D = Val(TextBox24.Text) : y = Val(TextBox25.Text) : Q = Val(TextBox26.Text) : alpha = Val(TextBox27.Text)
        graficasEs.Close()
        DataGridView8.Rows.Clear()
        ' The horseshoe uses the same order of steps, with its own area and critical-depth
        ' solvers.
        TextBox28.Text = Math.Round(Energia_Esp(A_Dy_herradura(D, y), g, y, Q, alpha, theta), 4)
        ya = Y_a_Herradura(D, g, y, Q, alpha, theta)
        TextBox29.Text = Math.Round(ya, 4)
        yc = Herradura_TC(D, alpha * Q ^ 2 / (g * Math.Cos(theta)))
        TextBox30.Text = Math.Round(Energia_Esp(A_Dy_herradura(D, yc), g, yc, Q, alpha, theta), 4)
        Graficacion_H(Lienzo(PictureBox4), y, g, Q, alpha, y, ya, theta, D, PictureBox4.Height, PictureBox4.Width)
        graficasEs.Show()
    End Sub

    ''' <summary>
    ''' One handler serves the Coriolis button on all four tabs.
    ''' </summary>
    Private Sub Coriolis_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button4.Click, Button6.Click, Button8.Click
        Coriolis.Show()
    End Sub
End Class
