''' <summary>
''' Drives the specific-energy window tab by tab: each test types inputs into the boxes, clicks the
''' tab's compute button and compares the shown results with Energia_Esp and the depth solvers
''' called directly. The rectangle case also checks that a second click leaves the table the same
''' size, and that the graph window opens scaled to the table.
''' </summary>
Public Class EsTests
    <Fact>
    Public Sub RectangleEnergyAlternateDepthAndCurve()
        Dim es = Ventanas.Es
        es.Show()
        es.TabControl1.SelectedTab = es.Trapecial
        es.TextBox1.Text = "2" : es.TextBox2.Text = "0" : es.TextBox3.Text = "0" : es.TextBox4.Text = "1" : es.TextBox5.Text = "4" : es.TextBox6.Text = "1"
        es.Button1.PerformClick()
        ' With b = 2, y = 1 and Q = 4, A = 2, so E = 1 + 4²/(2·9.81·2²) = 1.2039.
        Assert.Equal("1.2039", es.TextBox7.Text)
        Dim ya = Val(es.TextBox8.Text)
        ' The given depth 1 lies above the critical depth 0.7415, so its alternate must lie below
        ' it.
        Assert.InRange(ya, 0.1, 0.7415)
        Assert.Equal(1.2039, Energia_Esp(A_byk_trapecio(2, 0, 0, ya), 9.81, ya, 4, 1, 0), 3)
        ' 1.1123 is 1.5 × 0.7415, the energy at the critical depth of a rectangle.
        Assert.Equal("1.1123", es.TextBox9.Text)
        Assert.True(es.DataGridView5.Rows.Count > 0)
        Dim filas = es.DataGridView5.Rows.Count
        es.Button1.PerformClick()
        Assert.Equal(filas, es.DataGridView5.Rows.Count)
        Assert.True(Ventanas.graficasEs.Visible)
        ' The first three table rows are left out before taking the values the top-right corner of
        ' the graph should read.
        Dim tabla = FgvTests.Tabla(es.DataGridView5).Skip(3).ToArray()
        Assert.Equal({tabla.Max(Function(r) r(0)).ToString("F4"), tabla.Last()(1).ToString("F4")}, GraficasTests.EsquinaSuperior(Ventanas.graficasEs, True))
        Application.DoEvents()
        Ventanas.graficasEs.Hide()
        es.Hide()
    End Sub

    <Fact>
    Public Sub OtherShapesFillTheirTabs()
        Dim es = Ventanas.Es
        es.Show()
        es.TabControl1.SelectedTab = es.TabPage2
        es.TextBox10.Text = "2" : es.TextBox11.Text = "1" : es.TextBox12.Text = "2" : es.TextBox13.Text = "1"
        es.Button3.PerformClick()
        Assert.Equal(Math.Round(Energia_Esp(A_Dy_circulo(2, 1), 9.81, 1, 2, 1, 0), 4), Val(es.TextBox14.Text))
        Assert.Equal(Math.Round(Y_a_Circular(2, 9.81, 1, 2, 1, 0), 4), Val(es.TextBox15.Text))
        Assert.True(es.DataGridView6.Rows.Count > 0)
        es.TabControl1.SelectedTab = es.TabPage1
        es.TextBox17.Text = "0.5" : es.TextBox18.Text = "1" : es.TextBox19.Text = "2" : es.TextBox20.Text = "1"
        es.Button5.PerformClick()
        Assert.Equal(Math.Round(Energia_Esp(A_yk_parabola(1, 0.5), 9.81, 1, 2, 1, 0), 4), Val(es.TextBox21.Text))
        Assert.True(es.DataGridView7.Rows.Count > 0)
        es.TabControl1.SelectedTab = es.TabPage3
        es.TextBox24.Text = "2" : es.TextBox25.Text = "1" : es.TextBox26.Text = "2" : es.TextBox27.Text = "1"
        es.Button7.PerformClick()
        Dim yc = TC_Herradura.Herradura_TC(2, 4 / 9.81)
        Assert.Equal(Math.Round(Energia_Esp(A_Dy_herradura(2, yc), 9.81, yc, 2, 1, 0), 4), Val(es.TextBox30.Text))
        Assert.True(es.DataGridView8.Rows.Count > 0)
        Application.DoEvents()
        Ventanas.graficasEs.Hide()
        es.Hide()
    End Sub
End Class
