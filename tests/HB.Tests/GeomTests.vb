''' <summary>
''' Checks the section-geometry window tab by tab: from a defining set of inputs it must fill the
''' remaining properties, and from the area it must recover the missing depth or diameter. Geometria
''' shows the window on the wanted tab, and each test clears that tab before typing.
''' </summary>
Public Class GeomTests
    Private Shared Function Geometria(tab As TabPage) As Geom
        Dim g = Ventanas.Geom
        g.Show()
        g.Geome.SelectedTab = tab
        Return g
    End Function

    <Fact>
    Public Sub TrapezoidFromDefiningSetAndFromArea()
        Dim g = Ventanas.Geom
        Geometria(g.Trapecial)
        g.Limpiar_G_T.PerformClick()
        g.TextBox1.Text = "2" : g.TextBox2.Text = "1.5" : g.TextBox4.Text = "1"
        g.Btn_G_T.PerformClick()
        ' For b = 2, both slopes 1.5 and y = 1: A = 3.5, T = 2 + 2·1.5 = 5, P = 2 + 2·√(1 + 1.5²)
        ' = 5.6056 and R = 3.5/5.6056 = 0.6244. TextBox3 takes the 1.5 of TextBox2.
        Assert.Equal({"1.5", "3.5", "5", "0.6244"}, {g.TextBox3.Text, g.TextBox6.Text, g.TextBox7.Text, g.TextBox8.Text})
        Assert.Equal(5.6056, Val(g.TextBox5.Text))
        g.Limpiar_G_T.PerformClick()
        Assert.True({g.TextBox1, g.TextBox4, g.TextBox6, g.TextBox8}.All(Function(t) t.Text = ""))
        g.TextBox1.Text = "2" : g.TextBox2.Text = "1.5" : g.TextBox6.Text = "3.5"
        g.Btn_G_T.PerformClick()
        ' An area of 3.5 with the same base and slope must give back y = 1 and T = 5 to three
        ' decimals.
        Assert.Equal(1.0, Val(g.TextBox4.Text), 3)
        Assert.Equal(5.0, Val(g.TextBox7.Text), 3)
        g.Hide()
    End Sub

    <Fact>
    Public Sub CircleFromDiameterAndDepthAndFromArea()
        Dim g = Ventanas.Geom
        Geometria(g.Circular)
        g.Limpiar_G_C.PerformClick()
        g.TextBox9.Text = "2" : g.TextBox10.Text = "1"
        g.Btn_G_C.PerformClick()
        ' D = 2 with y = 1 is half full: P = π = 3.1416, A = π/2 = 1.5708, T = 2 and R = 0.5.
        Assert.Equal({"3.1416", "1.5708", "2", "0.5"}, {g.TextBox11.Text, g.TextBox12.Text, g.TextBox13.Text, g.TextBox14.Text})
        g.Limpiar_G_C.PerformClick()
        g.TextBox10.Text = "1" : g.TextBox12.Text = "1.5708"
        g.Btn_G_C.PerformClick()
        Assert.Equal(2.0, Val(g.TextBox9.Text), 3)
        g.Hide()
    End Sub

    <Fact>
    Public Sub ParabolaFromDepthAndWidthAndFromParameter()
        Dim g = Ventanas.Geom
        Geometria(g.Parabola)
        g.Limpiar_G_P.PerformClick()
        g.TextBox15.Text = "1" : g.TextBox16.Text = "2"
        g.Btn_G_P.PerformClick()
        Assert.Equal({"1", "1.3333"}, {g.TextBox26.Text, g.TextBox18.Text})
        g.Limpiar_G_P.PerformClick()
        g.TextBox16.Text = "2" : g.TextBox26.Text = "1"
        g.Btn_G_P.PerformClick()
        Assert.Equal(1.0, Val(g.TextBox15.Text), 4)
        g.Hide()
    End Sub

    <Fact>
    Public Sub HorseshoeFromDiameterAndDepthAndFromArea()
        Dim g = Ventanas.Geom
        Geometria(g.Herradura)
        g.Limpiar_G_H.PerformClick()
        g.TextBox20.Text = "2" : g.TextBox21.Text = "1"
        g.Btn_G_H.PerformClick()
        Assert.Equal(Math.Round(A_Dy_herradura(2, 1), 4), Val(g.TextBox23.Text))
        Assert.Equal(2.0, Val(g.TextBox24.Text), 4)
        ' The rounded area text is reused, so the depth is only expected back to three decimals.
        Dim area As String = g.TextBox23.Text
        g.Limpiar_G_H.PerformClick()
        g.TextBox20.Text = "2" : g.TextBox23.Text = area
        g.Btn_G_H.PerformClick()
        Assert.Equal(1.0, Val(g.TextBox21.Text), 3)
        g.Hide()
    End Sub

    <Fact>
    Public Sub TwoDepthsAskEachTimeWithTheCurrentOptions()
        Ventanas.Tirante_Normal.TextBox15.Text = "" : Ventanas.Tirante_Normal.TextBox38.Text = ""
        Ventanas.FGV.TextBox13.Text = "" : Ventanas.FGV.TextBox37.Text = ""
        Dim g = Ventanas.Geom
        Geometria(g.Circular)
        g.Limpiar_G_C.PerformClick()
        ' In a circle with D = 2, the width T occurs at y = 1 ± √(1 − (T/2)²), so T = 1.6 gives
        ' 0.4 or 1.6, and T = 1.2 gives 0.2 or 1.8. The question shows the larger depth; answering
        ' yes keeps it and answering no takes the smaller.
        g.TextBox9.Text = "2" : g.TextBox13.Text = "1.6"
        Dim pregunta = Responder(True, Sub() g.Btn_G_C.PerformClick())
        Assert.Contains("1.6", pregunta)
        Assert.Equal("1.6", g.TextBox10.Text)
        g.Limpiar_G_C.PerformClick()
        g.TextBox9.Text = "2" : g.TextBox13.Text = "1.2"
        pregunta = Responder(False, Sub() g.Btn_G_C.PerformClick())
        Assert.Contains("1.8", pregunta)
        Assert.Equal("0.2", g.TextBox10.Text)
        g.Hide()
    End Sub

    <Fact>
    Public Sub SavedTabReadsBack()
        Dim g = Ventanas.Geom
        Geometria(g.Trapecial)
        g.Limpiar_G_T.PerformClick()
        g.TextBox1.Text = "3" : g.TextBox2.Text = "2" : g.TextBox4.Text = "0.5"
        g.Btn_G_T.PerformClick()
        ' Base width, wetted perimeter and hydraulic radius are taken before saving and must read
        ' back the same after clearing and loading.
        Dim antes = {g.TextBox1.Text, g.TextBox5.Text, g.TextBox8.Text}
        Dim archivo = IO.Path.GetTempFileName()
        Aceptar(g.SaveFileDialog1, archivo)
        g.Limpiar_G_T.PerformClick()
        Aceptar(g.OpenFileDialog1, archivo)
        Assert.Equal(antes, {g.TextBox1.Text, g.TextBox5.Text, g.TextBox8.Text})
        IO.File.Delete(archivo)
        g.Hide()
    End Sub
End Class
