''' <summary>
''' Drives the shared hydraulic jump window by typing inputs and clicking each tab's button, then
''' checks every conjugate depth against an independent result. For the rectangle that result is the
''' Belanger depth and the energy loss. For the circle, parabola and horseshoe it is equal specific
''' force, with the second depth on the other side of critical.
''' </summary>
Public Class SaltoTests
    <Fact>
    Public Sub RectangleJumpMatchesBelangerAndGoesBack()
        Dim s = Ventanas.Salto_Hidraulico
        s.Show()
        s.TabControl1.SelectedIndex = 0
        ' Width 2, Q = 4, y1 = 0.3, α = 1: q = 2, Fr1 ≈ 3.886 and y2 = 0.15·(√(1+8·Fr1²) − 1) ≈
        ' 1.5055.
        s.TextBox1.Text = "2" : s.TextBox2.Text = "0" : s.TextBox3.Text = "4" : s.TextBox4.Text = "0.3" : s.TextBox5.Text = "1"
        s.Button1.PerformClick()
        Assert.Equal("1.5055", s.TextBox6.Text)
        ' The loss is the specific energy at y1 minus that at y2, with the first argument being
        ' 2·y at each depth.
        Dim perdida = Energia_Esp(0.6, 9.81, 0.3, 4, 1, 0) - Energia_Esp(2 * 1.5055, 9.81, 1.5055, 4, 1, 0)
        Assert.Equal(perdida, Val(s.TextBox7.Text), 3)
        ' Conjugate depths are symmetric, so starting the jump from 1.5055 must give 0.3 back.
        s.TextBox4.Text = s.TextBox6.Text
        s.Button1.PerformClick()
        Assert.Equal(0.3, Val(s.TextBox6.Text), 3)
        s.Hide()
    End Sub

    <Fact>
    Public Sub OtherShapesGiveEqualMomentumAcrossCriticalDepth()
        Dim s = Ventanas.Salto_Hidraulico
        s.Show()
        Dim g = 9.81
        s.TabControl1.SelectedIndex = 1
        s.TextBox8.Text = "2" : s.TextBox9.Text = "2" : s.TextBox10.Text = "0.3" : s.TextBox11.Text = "1"
        s.Button3.PerformClick()
        Dim y2 = Val(s.TextBox12.Text)
        ' Critical depth uses Q²/g = 4/g, so a supercritical 0.3 must jump to a depth between
        ' critical and the diameter 2.
        Assert.InRange(y2, TC_Circular.Circular_TC(2, 4 / g), 2.0)
        Assert.Equal(Fuerza_Especifica(Function(h) A_Dy_circulo(2, h), Function(h) T_Dy_Circulo(2, h), g, 0.3, 2), Fuerza_Especifica(Function(h) A_Dy_circulo(2, h), Function(h) T_Dy_Circulo(2, h), g, y2, 2), 2)
        s.TabControl1.SelectedIndex = 2
        s.TextBox14.Text = "0.5" : s.TextBox15.Text = "2" : s.TextBox16.Text = "0.3" : s.TextBox17.Text = "1"
        s.Button5.PerformClick()
        y2 = Val(s.TextBox18.Text)
        Assert.Equal(Fuerza_Especifica(Function(h) A_yk_parabola(h, 0.5), Function(h) T_yk_parabola(h, 0.5), g, 0.3, 2), Fuerza_Especifica(Function(h) A_yk_parabola(h, 0.5), Function(h) T_yk_parabola(h, 0.5), g, y2, 2), 2)
        Assert.True(y2 > TC_Parabola.Parabola_TC(0.5, 4 / g))
        s.TabControl1.SelectedIndex = 3
        s.TextBox20.Text = "2" : s.TextBox21.Text = "2" : s.TextBox22.Text = "1.2" : s.TextBox23.Text = "1"
        s.Button7.PerformClick()
        y2 = Val(s.TextBox24.Text)
        ' Starting at 1.2, which is above critical, the conjugate depth must lie below critical.
        Assert.True(y2 < TC_Herradura.Herradura_TC(2, 4 / g))
        Assert.Equal(Fuerza_Especifica(Function(h) A_Dy_herradura(2, h), Function(h) T_Dy_herradura(2, h), g, 1.2, 2), Fuerza_Especifica(Function(h) A_Dy_herradura(2, h), Function(h) T_Dy_herradura(2, h), g, y2, 2), 2)
        s.Hide()
    End Sub
End Class
