''' <summary>
''' Fills each tab of the shared critical depth window, clicks its compute button and compares the
''' shown value with the shape's solver, rounded to four places. A second test chooses a channel in
''' the Coriolis window and checks that its α reaches every window that reads one, after which the
''' Coriolis window is hidden.
''' </summary>
Public Class TiranteCriticoTests
    <Fact>
    Public Sub EachTabGivesTheCriticalDepth()
        Dim t = Ventanas.Tirante_Critico
        t.Show()
        t.TabControl1.SelectedIndex = 0
        ' Width 2, Q = 4, α = 1: yc = (Q²/(g·b²))^(1/3) = (16/39.24)^(1/3) ≈ 0.7415.
        t.TextBox1.Text = "2" : t.TextBox2.Text = "0" : t.TextBox3.Text = "0" : t.TextBox4.Text = "0" : t.TextBox5.Text = "4" : t.TextBox6.Text = "1"
        t.Button1.PerformClick()
        Assert.Equal("0.7415", t.TextBox7.Text)
        ' kc = αQ²/(g·cos θ) with θ = atan(S); with S = 0.01 the cosine is barely below 1, and the
        ' critical condition checked below is A³/T = kc.
        Dim kc As Double = 1.1 * 2 ^ 2 / (9.81 * Math.Cos(Math.Atan(0.01)))
        t.TabControl1.SelectedIndex = 1
        t.TextBox15.Text = "2" : t.TextBox16.Text = "0.01" : t.TextBox17.Text = "2" : t.TextBox18.Text = "1.1"
        t.Button3.PerformClick()
        Dim y = TC_Circular.Circular_TC(2, kc)
        Assert.Equal(Math.Round(y, 4), Val(t.TextBox19.Text))
        Assert.Equal(kc, A_Dy_circulo(2, y) ^ 3 / T_Dy_Circulo(2, y), 6)
        t.TabControl1.SelectedIndex = 2
        t.TextBox27.Text = "0.5" : t.TextBox28.Text = "0.01" : t.TextBox29.Text = "2" : t.TextBox30.Text = "1.1"
        t.Button5.PerformClick()
        Assert.Equal(Math.Round(TC_Parabola.Parabola_TC(0.5, kc), 4), Val(t.TextBox31.Text))
        t.TabControl1.SelectedIndex = 3
        t.TextBox38.Text = "2" : t.TextBox39.Text = "0.01" : t.TextBox40.Text = "2" : t.TextBox41.Text = "1.1"
        t.Button7.PerformClick()
        Assert.Equal(Math.Round(TC_Herradura.Herradura_TC(2, kc), 4), Val(t.TextBox42.Text))
        t.Hide()
    End Sub

    <Fact>
    Public Sub CoriolisCopiesAlphaOfTheChosenChannelIntoEveryWindow()
        Dim t = Ventanas.Tirante_Critico
        t.Show()
        t.TabControl1.SelectedIndex = 0
        ' Button2 on the rectangle tab opens the Coriolis window; choosing Herradura and
        ' confirming must put 1.07 in the α box of every tab of the critical depth, specific
        ' energy, jump and gradually varied flow windows and of the spatially varied flow window.
        t.Button2.PerformClick()
        Dim c = Ventanas.Coriolis
        Assert.True(c.Visible)
        c.ComboBox1.SelectedItem = "Herradura"
        c.Button1.PerformClick()
        Assert.Equal({1.07, 1.07, 1.07, 1.07}, {Val(t.TextBox6.Text), Val(t.TextBox18.Text), Val(t.TextBox30.Text), Val(t.TextBox41.Text)})
        Dim es = Ventanas.Es
        Assert.Equal({1.07, 1.07, 1.07, 1.07}, {Val(es.TextBox6.Text), Val(es.TextBox13.Text), Val(es.TextBox20.Text), Val(es.TextBox27.Text)})
        Dim s = Ventanas.Salto_Hidraulico
        Assert.Equal({1.07, 1.07, 1.07, 1.07}, {Val(s.TextBox5.Text), Val(s.TextBox11.Text), Val(s.TextBox17.Text), Val(s.TextBox23.Text)})
        Dim f = Ventanas.FGV
        Assert.Equal({1.07, 1.07, 1.07, 1.07, 1.07}, {Val(f.TextBox6.Text), Val(f.TextBox17.Text), Val(f.TextBox30.Text), Val(f.TextBox41.Text), Val(Ventanas.FEV.TextBox8.Text)})
        Assert.False(c.Visible)
        t.Hide()
    End Sub
End Class
