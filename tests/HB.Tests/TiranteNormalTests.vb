''' <summary>
''' Checks the normal depth window by typing each tab's inputs, clicking compute and confirming
''' through the section routines that the shown depth satisfies Manning's equation. Other tests
''' cover slopes with no normal depth and the dialog choice between two depths in a nearly full
''' pipe. They also cover the Manning window copying n everywhere and reading its presets in a
''' comma-decimal culture. All tests reuse the same default window instances, so field text carries
''' over between them.
''' </summary>
Public Class TiranteNormalTests
    ''' <summary>
    ''' Shows the default instance and selects the tab; callers may ignore the return because t
    ''' already holds that instance.
    ''' </summary>
    Private Shared Function Ventana(tab As Integer) As Tirante_Normal
        Dim t = Ventanas.Tirante_Normal
        t.Show()
        t.TabControl1.SelectedIndex = tab
        Return t
    End Function

    ''' <summary>
    ''' A^(5/3)/P^(2/3) equals A·R^(2/3), which Manning's equation sets to Q·n/√S.
    ''' </summary>
    Private Shared Function Conduccion(A As Double, P As Double) As Double
        Return A ^ (5 / 3) / P ^ (2 / 3)
    End Function

    <Fact>
    Public Sub EachTabGivesTheDepthThatCarriesQ()
        ' Q = 10, n = 0.015, S = 0.001 give 0.15/0.03162 ≈ 4.743.
        Dim kn As Double = 10 * 0.015 / 0.001 ^ 0.5
        Dim t = Ventana(0)
        t.TextBox1.Text = "3" : t.TextBox2.Text = "1.5" : t.TextBox3.Text = "1.5" : t.TextBox4.Text = "0.001" : t.TextBox5.Text = "10" : t.TextBox6.Text = "0.015"
        t.Button1.PerformClick()
        Dim y = Val(t.TextBox7.Text)
        Assert.Equal(kn, Conduccion(A_byk_trapecio(3, 1.5, 1.5, y), P_byk_trapecio(3, 1.5, 1.5, y)), 2)
        kn = 1 * 0.015 / 0.001 ^ 0.5
        Ventana(1)
        t.TextBox15.Text = "2" : t.TextBox16.Text = "0.001" : t.TextBox17.Text = "1" : t.TextBox18.Text = "0.015"
        t.Button3.PerformClick()
        y = Val(t.TextBox19.Text)
        Assert.Equal(kn, Conduccion(A_Dy_circulo(2, y), P_Dy_Circulo(2, y)), 2)
        ' Blanking the diameter stops it from carrying over through the reused instance.
        t.TextBox15.Text = ""
        Ventana(2)
        t.TextBox27.Text = "0.5" : t.TextBox28.Text = "0.001" : t.TextBox29.Text = "1" : t.TextBox30.Text = "0.015"
        t.Button5.PerformClick()
        y = Val(t.TextBox31.Text)
        Assert.Equal(kn, Conduccion(A_yk_parabola(y, 0.5), P_yk_parabola(y, 0.5)), 2)
        Ventana(3)
        t.TextBox38.Text = "2" : t.TextBox39.Text = "0.001" : t.TextBox40.Text = "1" : t.TextBox41.Text = "0.015"
        t.Button7.PerformClick()
        y = Val(t.TextBox42.Text)
        Assert.Equal(kn, Conduccion(A_Dy_herradura(2, y), P_Dy_herradura(2, y)), 2)
        t.TextBox38.Text = ""
        t.Hide()
    End Sub

    <Fact>
    Public Sub FlatAndAdverseSlopesHaveNoNormalDepth()
        Dim t = Ventana(0)
        t.TextBox1.Text = "3" : t.TextBox2.Text = "1.5" : t.TextBox3.Text = "1.5" : t.TextBox5.Text = "10" : t.TextBox6.Text = "0.015"
        ' S = 0 must show Infinito, and a negative slope must show No existe.
        t.TextBox4.Text = "0"
        t.Button1.PerformClick()
        Assert.Equal("Infinito", t.TextBox7.Text)
        t.TextBox4.Text = "-0.001"
        t.Button1.PerformClick()
        Assert.Equal("No existe", t.TextBox7.Text)
        t.Hide()
    End Sub

    <Fact>
    Public Sub NearlyFullPipeOffersBothDepths()
        Ventanas.FGV.TextBox13.Text = "" : Ventanas.FGV.TextBox37.Text = ""
        Dim t = Ventana(1)
        t.TextBox38.Text = ""
        ' Q is the flow a pipe of diameter 1 carries at y = 0.99; a circular pipe's conveyance
        ' peaks near y/D = 0.938, so a lower depth carries the same Q.
        Dim Q As Double = Conduccion(A_Dy_circulo(1, 0.99), P_Dy_Circulo(1, 0.99)) * 0.001 ^ 0.5 / 0.015
        ' Str always writes a point as decimal separator and puts a leading space before positive
        ' values, hence Trim.
        t.TextBox15.Text = "1" : t.TextBox16.Text = "0.001" : t.TextBox17.Text = Str(Q).Trim() : t.TextBox18.Text = "0.015"
        ' Option 2 must keep the depth near the crown, and the other answer a depth between 0.5
        ' and 0.938.
        Dim pregunta = Responder(True, Sub() t.Button3.PerformClick())
        Assert.Contains("Opción 2", pregunta)
        Assert.Equal(0.99, Val(t.TextBox19.Text), 3)
        Responder(False, Sub() t.Button3.PerformClick())
        Assert.InRange(Val(t.TextBox19.Text), 0.5, 0.938)
        t.TextBox15.Text = ""
        t.Hide()
    End Sub

    <Fact>
    Public Sub ManningCopiesNIntoEveryWindow()
        Dim fgv = Ventanas.FGV
        fgv.Show()
        fgv.TabControl1.SelectedTab = fgv.TabPage1
        ' Button6 opens the Manning window; Button1 on its first tab must copy 0.013 into the n
        ' box of every normal depth tab, every gradually varied flow tab and the spatially varied
        ' flow window.
        fgv.Button6.PerformClick()
        Dim m = Ventanas.Manning
        Assert.True(m.Visible)
        m.TabControl1.SelectedIndex = 0
        m.TextBox1.Text = "0.013"
        m.Button1.PerformClick()
        Dim t = Ventanas.Tirante_Normal
        Assert.Equal({"0.013", "0.013", "0.013", "0.013"}, {t.TextBox6.Text, t.TextBox18.Text, t.TextBox30.Text, t.TextBox41.Text})
        Assert.Equal({"0.013", "0.013", "0.013", "0.013", "0.013"}, {fgv.TextBox5.Text, fgv.TextBox16.Text, fgv.TextBox29.Text, fgv.TextBox40.Text, Ventanas.FEV.TextBox7.Text})
        fgv.Hide()
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Public Sub ManningKeepsPipeCementAndReadsPresetsInACommaCulture()
        Dim m = Ventanas.Manning
        ' Counts the polished cement entries, so leaving the closed conduit list and coming back
        ' must not duplicate that entry.
        Dim cemento = Function() m.ComboBox2.Items.OfType(Of String)().Count(Function(i) i = "Cemento pulido")
        m.ComboBox1.SelectedItem = "Excavado o dragrado"
        m.ComboBox1.SelectedItem = "Conductos cerrados que fluyen parcialmente llenos"
        Assert.Equal(1, cemento())
        m.ComboBox1.SelectedItem = "Canales revestidos o desarmables"
        m.ComboBox1.SelectedItem = "Conductos cerrados que fluyen parcialmente llenos"
        Assert.Equal(1, cemento())
        Assert.Contains("Latón", m.ComboBox2.Items.OfType(Of String)())
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' Under es-ES the decimal separator is a comma; Finally restores the culture and hides the
        ' window for the tests that follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            m.Show()
            m.TabControl1.SelectedIndex = 2
            m.TextBox4.Text = "0" : m.TextBox5.Text = "0" : m.TextBox6.Text = "0" : m.TextBox7.Text = "0"
            m.ComboBox4.SelectedItem = "En tierra"
            m.ComboBox9.SelectedItem = "Apreciable, si  1.2<= s <1.5"
            m.Button5.PerformClick()
            ' Base 0.02 for earth plus four zero terms, times 1.15 for appreciable meandering,
            ' read back with CDbl in the comma culture.
            Assert.Equal(0.02 * 1.15, CDbl(m.TextBox9.Text), 5)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            m.Hide()
        End Try
    End Sub
End Class
