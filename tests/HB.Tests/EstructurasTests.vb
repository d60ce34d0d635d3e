''' <summary>
''' Exercises the weir window and the orifice-and-gate window: each test selects a tab, fills its
''' boxes, clicks compute and checks the coefficient and discharge against formulas written out
''' here, rounded as the form shows them. Two tests also save the inputs to a temporary file, blank
''' them and load the file back.
''' </summary>
Public Class EstructurasTests
    Private Const g As Double = 9.81

    Private Shared Function Vertedor(tab As TabPage) As Vertedores
        Dim v = Ventanas.Vertedores
        v.Show()
        v.TabControl2.SelectedTab = tab
        Return v
    End Function

    ''' <summary>
    ''' Gives the coefficient the rectangular-weir tab must show; for b = 1, Br = 2, h = 0.3 and w =
    ''' 0.6 it is 0.5987 × 1.0153 ≈ 0.6078.
    ''' </summary>
    Private Shared Function MuRectangular(b As Double, Br As Double, h As Double, w As Double) As Double
        Return (0.6075 - 0.045 * (Br - b) / Br + 0.0041 / h) * (1 + 0.55 * ((b / Br) ^ 2) * ((h / (h + w)) ^ 2))
    End Function

    <Fact>
    Public Sub RectangularWeirUsesTheFirstFormulaAndReadsBack()
        Dim v = Ventanas.Vertedores
        Vertedor(v.TabPage5)
        v.TextBox1.Text = "1" : v.TextBox2.Text = "2" : v.TextBox3.Text = "0.3" : v.TextBox4.Text = "0.6" : v.TextBox5.Text = "90"
        v.Button1.PerformClick()
        Dim mu = MuRectangular(1, 2, 0.3, 0.6)
        Assert.Equal(Math.Round(mu, 4), Val(v.TextBox6.Text))
        Assert.Equal(Math.Round(2 / 3 * Math.Sqrt(2 * g) * mu * 0.3 ^ 1.5, 6), Val(v.TextBox7.Text))
        Dim archivo = IO.Path.GetTempFileName()
        Aceptar(v.SaveFileDialog1, archivo)
        ' Only three of the five inputs are blanked, so the final check shows the load restored
        ' them rather than left them in place.
        v.TextBox1.Text = "" : v.TextBox3.Text = "" : v.TextBox5.Text = ""
        Aceptar(v.OpenFileDialog1, archivo)
        IO.File.Delete(archivo)
        Assert.Equal({"1", "2", "0.3", "0.6", "90"}, {v.TextBox1.Text, v.TextBox2.Text, v.TextBox3.Text, v.TextBox4.Text, v.TextBox5.Text})
        v.Hide()
    End Sub

    <Fact>
    Public Sub OtherWeirsGiveTheirCoefficientAndDischarge()
        Dim v = Ventanas.Vertedores
        Vertedor(v.TabPage6)
        v.ComboBox1.SelectedItem = "90"
        v.TextBox8.Text = "0.2" : v.TextBox9.Text = "0.5"
        v.Button2.PerformClick()
        ' At 90° the tangent is 1 and 0.2^0.03 ≈ 0.9529, so c ≈ 1.3853 and Q = c·0.2^2.5 ≈ 0.0248.
        Dim c = 1.32 * Math.Tan(Math.PI / 4) / 0.2 ^ 0.03
        Assert.Equal(Math.Round(c, 4), Val(v.TextBox10.Text))
        Assert.Equal(Math.Round(c * 0.2 ^ 2.5, 6), Val(v.TextBox11.Text))

        Vertedor(v.TabPage7)
        v.ComboBox2.SelectedItem = "60"
        v.TextBox12.Text = "1" : v.TextBox13.Text = "2" : v.TextBox14.Text = "0.3" : v.TextBox15.Text = "0.6"
        v.Button3.PerformClick()
        c = 1.32 * Math.Tan(Math.PI / 6) / 0.3 ^ 0.03
        Assert.Equal(Math.Round(c, 6), Val(v.TextBox17.Text))
        ' The trapezoidal discharge is the rectangular-weir term for h = 0.3 plus the triangular
        ' term c·h^2.5 with the 60° coefficient.
        Assert.Equal(Math.Round(2 / 3 * Math.Sqrt(2 * g) * MuRectangular(1, 2, 0.3, 0.6) * 0.3 ^ 1.5 + c * 0.3 ^ 2.5, 6), Val(v.TextBox18.Text))

        Vertedor(v.TabPage8)
        v.TextBox19.Text = "0.5" : v.TextBox20.Text = "0.3"
        v.Button4.PerformClick()
        Dim mu = 0.555 + 0.5 / 33 + 0.041 * 0.3 / 0.5
        ' 0.6 is 0.3/0.5, the ratio of the two inputs.
        Dim phi = 10.12 * 0.6 ^ 1.975 - 2.66 * 0.6 ^ 3.78
        Assert.Equal(Math.Round(phi * mu * 0.5 ^ 2.5, 6), Val(v.TextBox23.Text))

        Vertedor(v.TabPage9)
        v.TextBox24.Text = "0.1" : v.TextBox25.Text = "0.2"
        v.Button5.PerformClick()
        mu = -9.545586 * 0.2 ^ 3 + 5.778017 * 0.2 ^ 2 - 1.26776 * 0.2 + 0.714
        ' 19.62 is 2·9.81, so the factor is √(2g).
        Assert.Equal(Math.Round(Math.PI * Math.Sqrt(19.62) * mu * 0.1 ^ 0.5 * 0.2, 6), Val(v.TextBox27.Text))
        v.Hide()
    End Sub

    <Fact>
    Public Sub TrapezoidalWeirIsSavedAndReadBack()
        Dim v = Ventanas.Vertedores
        Vertedor(v.TabPage7)
        v.ComboBox2.SelectedItem = "45"
        v.TextBox12.Text = "0.8" : v.TextBox13.Text = "1.5" : v.TextBox14.Text = "0.25" : v.TextBox15.Text = "0.4"
        v.Button3.PerformClick()
        Dim archivo = IO.Path.GetTempFileName()
        Aceptar(v.SaveFileDialog1, archivo)
        Dim lineas = IO.File.ReadAllLines(archivo)
        ' The saved file opens with this header line and ends with the discharge text from
        ' TextBox18.
        Assert.Equal("*******Vertedor Trapecial************", lineas(0))
        Assert.Equal(v.TextBox18.Text, lineas.Last())
        ' The angle combo is cleared too, so reading ComboBox2.Text afterwards shows the angle
        ' came back from the file.
        v.TextBox12.Text = "" : v.TextBox13.Text = "" : v.TextBox14.Text = "" : v.TextBox15.Text = "" : v.ComboBox2.SelectedItem = Nothing
        Aceptar(v.OpenFileDialog1, archivo)
        IO.File.Delete(archivo)
        Assert.Equal({"0.8", "1.5", "0.25", "0.4", "45"}, {v.TextBox12.Text, v.TextBox13.Text, v.TextBox14.Text, v.TextBox15.Text, v.ComboBox2.Text})
        v.Hide()
    End Sub

    <Fact>
    Public Sub OrificeAndGateInFreeAndDrownedDischarge()
        Dim w = Ventanas.Compuertas_y_orificios
        w.Show()
        w.TabControl2.SelectedTab = w.TabPage1
        w.TextBox1.Text = "0.05" : w.TextBox2.Text = "2" : w.TextBox3.Text = "0.6"
        w.Button1.PerformClick()
        ' 0.6 · 0.05 · √(2·9.81·2) = 0.6 · 0.05 · 6.264 ≈ 0.1879.
        Assert.Equal(Math.Round(0.6 * 0.05 * Math.Sqrt(2 * g * 2), 6), Val(w.TextBox4.Text))

        w.TabControl2.SelectedTab = w.TabPage2
        w.TextBox5.Text = "3" : w.TextBox6.Text = "0.4" : w.TextBox9.Text = "2" : w.TextBox10.Text = "0.5"
        w.Button2.PerformClick()
        ' Cc is read back from the form and the expected coefficient Cc/√(1 + Cc·0.4/2) is built
        ' from it, so only the formula is checked, to three decimals.
        Dim Cc = Val(w.TextBox7.Text)
        Dim libre = Val(w.TextBox11.Text)
        Assert.Equal("Tipo de descarga: Libre", w.Label13.Text)
        Assert.Equal(Math.Round(Cc / Math.Sqrt(1 + Cc * 0.4 / 2), 4), libre, 3)
        Assert.Equal(Math.Round(libre * 3 * 0.4 * Math.Sqrt(2 * g * 2), 6), Val(w.TextBox12.Text), 3)
        ' Only TextBox10 changes, from 0.5 to 1.6; the discharge type must turn drowned and the
        ' coefficient fall below the free one.
        w.TextBox10.Text = "1.6"
        w.Button2.PerformClick()
        Assert.Equal("Tipo de descarga: Ahogada", w.Label13.Text)
        Assert.True(Val(w.TextBox11.Text) < libre)
        w.Hide()
    End Sub
End Class
