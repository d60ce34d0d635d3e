''' <summary>
''' Runs the gradually varied flow window on each tab and checks the profile class, the regime
''' label, the table of x and depth, the saved report and the key filter of the input boxes.
''' Trapecio fills the trapezoid tab, picks how the run ends and returns the table read by Tabla,
''' which other test classes also use.
''' </summary>
Public Class FgvTests
    Friend Shared Function Tabla(dgv As DataGridView) As Double()()
        ' The editing row a DataGridView can show at the bottom holds no data, so it is left out
        ' before the two columns are converted.
        Return dgv.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) New Double() {CDbl(r.Cells(0).Value), CDbl(r.Cells(1).Value)}).ToArray()
    End Function

    Private Shared Sub Llenar(cajas As TextBox(), valores As String())
        For i = 0 To cajas.Length - 1
            cajas(i).Text = valores(i)
        Next
    End Sub

    ''' <summary>Trapezoid b = 3, k = 1.5, Q = 10, n = 0.015, α = 1 from depth y at x = 0.</summary>
    Private Shared Function Trapecio(S As String, y As String, opcion As RadioButton, valor As String) As Double()()
        Dim f = Ventanas.FGV
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage1
        ' The same valor goes into TextBox8 and TextBox12, so whichever end option is checked
        ' finds its value.
        Llenar({f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox11, f.TextBox8, f.TextBox12}, {"3", "1.5", S, "10", "0.015", "1", y, "0", valor, valor})
        f.RadioButton2.Checked = True
        opcion.Checked = True
        f.Button1.PerformClick()
        Application.DoEvents()
        Return Tabla(f.DataGridView1)
    End Function

    <Fact>
    Public Sub TrapezoidM1RunsFromStartDepthTowardNormalDepth()
        Dim f = Ventanas.FGV
        Dim t = Trapecio("0.001", "2", f.RadioButton3, "")
        Dim yn = Val(f.TextBox10.Text)
        Assert.Equal("M1", f.Label21.Text)
        Assert.Equal("subcrítico", f.Label24.Text)
        Assert.True(Val(f.TextBox9.Text) < yn)
        Assert.Equal({0.0, 2.0}, t(0))
        ' Precision 1 rounds both values to one decimal place, so the end depth only has to
        ' approach yn.
        Assert.Equal(yn, t(t.Length - 1)(1), 1)
        ' Every later row has a negative x and a depth below 2: the profile runs from x = 0 into
        ' negative x while falling toward yn.
        Assert.True(t.Skip(1).All(Function(r) r(0) < 0 And r(1) < 2))
        Assert.True(Ventanas.graficas.Visible)
        Ventanas.graficas.Hide()
        f.Hide()
    End Sub

    <Fact>
    Public Sub LengthOptionStopsAtTheGivenDistance()
        Dim f = Ventanas.FGV
        Dim t = Trapecio("0.001", "2", f.RadioButton5, "100")
        ' With the length option set to 100, the run stops at x = −100, and the depth there lies
        ' between yn and the start depth 2.
        Assert.Equal(-100.0, t(t.Length - 1)(0), 1)
        Assert.InRange(t(t.Length - 1)(1), Val(f.TextBox10.Text), 2.0)
        f.Hide()
    End Sub

    ''' <summary>
    ''' Positive, zero and negative slopes give the S1, H2 and A2 classes; each run must end at the
    ''' given final depth to two decimals.
    ''' </summary>
    <Theory>
    <InlineData("0.02", "1.5", "1", "S1")>
    <InlineData("0", "1.5", "2", "H2")>
    <InlineData("-0.001", "1.5", "2", "A2")>
    Public Sub OtherFamiliesRunToTheGivenFinalDepth(S As String, y As String, yf As String, perfil As String)
        Dim f = Ventanas.FGV
        Dim t = Trapecio(S, y, f.RadioButton4, yf)
        Assert.Equal(perfil, f.Label21.Text)
        Assert.Equal(Val(yf), t(t.Length - 1)(1), 2)
        f.Hide()
    End Sub

    <Fact>
    Public Sub CriticalSlopeGivesAC1Profile()
        Dim S As Double = 0
        ' Searches for the critical slope by fixed-point passes: yc depends on S through cos(atan
        ' S) in kc = Q²/(g·cosθ), with Q² = 100. S is then Manning's slope (Q·n/(A·R^(2/3)))² at
        ' that yc, and the search takes three passes.
        For i = 1 To 3
            Dim yc = TC_Trapecial.Trapecial_TC(3, 1.5, 1.5, 100 / (9.81 * Math.Cos(Math.Atan(S))))
            S = (10 * 0.015 / (A_byk_trapecio(3, 1.5, 1.5, yc) * R_byk_trapecio(3, 1.5, 1.5, yc) ^ (2 / 3))) ^ 2
        Next
        Dim f = Ventanas.FGV
        ' Str puts a leading space before a positive number, which Trim removes, and it writes a
        ' period as the decimal separator.
        Dim t = Trapecio(Str(S).Trim(), "1.5", f.RadioButton4, "1.2")
        Assert.Equal("C1", f.Label21.Text)
        Assert.Equal("crítico", f.Label24.Text)
        Assert.Equal(1.2, t(t.Length - 1)(1), 2)
        f.Hide()
    End Sub

    <Fact>
    Public Sub ClosedAndParabolicTabsComputeTheirProfiles()
        Dim f = Ventanas.FGV
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage2
        Llenar({f.TextBox13, f.TextBox14, f.TextBox15, f.TextBox16, f.TextBox17, f.TextBox19, f.TextBox20}, {"2", "0.001", "2", "0.015", "1", "1.8", "0"})
        f.RadioButton7.Checked = True
        f.RadioButton9.Checked = True
        f.Button2.PerformClick()
        Assert.Equal("M1", f.Label30.Text)
        ' Each tab's last tabulated depth must match its normal-depth box to one decimal.
        Assert.Equal(Val(f.TextBox22.Text), Tabla(f.DataGridView2).Last()(1), 1)
        f.TabControl1.SelectedTab = f.TabPage3
        Llenar({f.TextBox24, f.TextBox25, f.TextBox27, f.TextBox28, f.TextBox29, f.TextBox30, f.TextBox32, f.TextBox33}, {"2", "1", "0.001", "2", "0.015", "1", "1.5", "0"})
        f.TextBox26.Text = "1"
        f.RadioButton12.Checked = True
        f.RadioButton14.Checked = True
        f.Button3.PerformClick()
        Assert.Equal("M1", f.Label66.Text)
        Assert.Equal(Val(f.TextBox35.Text), Tabla(f.DataGridView3).Last()(1), 1)
        f.TabControl1.SelectedTab = f.TabPage4
        Llenar({f.TextBox37, f.TextBox38, f.TextBox39, f.TextBox40, f.TextBox41, f.TextBox43, f.TextBox44}, {"2", "0.001", "2", "0.015", "1", "1.5", "0"})
        f.RadioButton17.Checked = True
        f.RadioButton19.Checked = True
        f.Button4.PerformClick()
        Assert.Equal("M1", f.Label90.Text)
        Assert.Equal(Val(f.TextBox46.Text), Tabla(f.DataGridView4).Last()(1), 1)
        Application.DoEvents()
        f.TextBox13.Text = "" : f.TextBox37.Text = ""
        Ventanas.graficas.Hide()
        f.Hide()
    End Sub

    <Fact>
    Public Sub PipesTakeTheNormalDepthThatExistsAndNoneOnAFlatBed()
        Dim f = Ventanas.FGV
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage2
        Llenar({f.TextBox13, f.TextBox14, f.TextBox15, f.TextBox16, f.TextBox17, f.TextBox19, f.TextBox20, f.TextBox23}, {"2", "0.001", "0.5", "0.015", "1", "1.95", "0", "1.9"})
        f.RadioButton7.Checked = True
        f.RadioButton10.Checked = True
        f.Button2.PerformClick()
        ' The expected value is the circle's normal depth for the section factor Q·n/√S =
        ' 0.5·0.015/√0.001 ≈ 0.2372.
        Assert.Equal(Math.Round(Circular_TN(2, 0.5 * 0.015 / 0.001 ^ 0.5), 4), Val(f.TextBox22.Text))
        Assert.Equal("M1", f.Label30.Text)
        Assert.Equal("subcrítico", f.Label24.Text)
        ' On a flat bed the class must be H2, with Label24 left empty and no regime given.
        f.TextBox14.Text = "0" : f.TextBox23.Text = "1.98"
        f.Button2.PerformClick()
        Assert.Equal("H2", f.Label30.Text)
        Assert.Equal("", f.Label24.Text)
        f.TabControl1.SelectedTab = f.TabPage4
        Llenar({f.TextBox37, f.TextBox38, f.TextBox39, f.TextBox40, f.TextBox41, f.TextBox43, f.TextBox44, f.TextBox47}, {"2", "0.001", "0.5", "0.015", "1", "1.95", "0", "1.9"})
        f.RadioButton17.Checked = True
        f.RadioButton20.Checked = True
        f.Button4.PerformClick()
        Assert.Equal(Math.Round(Herradura_TN(2, 0.5 * 0.015 / 0.001 ^ 0.5), 4), Val(f.TextBox46.Text))
        Assert.Equal("subcrítico", f.Label24.Text)
        f.TextBox38.Text = "-0.001" : f.TextBox47.Text = "1.98"
        f.Button4.PerformClick()
        Assert.Equal("A2", f.Label90.Text)
        Assert.Equal("", f.Label24.Text)
        Application.DoEvents()
        f.TextBox13.Text = "" : f.TextBox37.Text = ""
        Ventanas.graficas.Hide()
        f.Hide()
    End Sub

    <Fact>
    Public Sub SavedReportHoldsDataAndTable()
        Dim f = Ventanas.FGV
        Dim t = Trapecio("0.001", "2", f.RadioButton3, "")
        Dim archivo = IO.Path.GetTempFileName()
        Aceptar(f.SaveFileDialog1, archivo)
        Dim lineas = IO.File.ReadAllLines(archivo)
        Assert.Contains("*********Datos_Trapecial**********", lineas)
        ' The value sits on the line after its caption, whose trailing spaces are part of the
        ' match.
        Assert.Equal("0.015", lineas(Array.IndexOf(lineas, "Coeficiente de Manning (n)       ") + 1))
        ' Table lines are those containing two tabs in a row; there is one more such line than
        ' table rows.
        Assert.Equal(t.Length, lineas.Count(Function(l) l.Contains(vbTab & vbTab)) - 1)
        Dim cajas = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox11}
        Llenar(cajas, {"", "", "", "", "", "", "", ""})
        Aceptar(f.OpenFileDialog1, archivo)
        IO.File.Delete(archivo)
        Assert.Equal({"3", "1.5", "0.001", "10", "0.015", "1", "2", "0"}, cajas.Select(Function(c) c.Text))
        f.Hide()
    End Sub
    ''' <summary>
    ''' TextBox3, the slope box, accepts the minus sign that TextBox1 rejects, which the
    ''' negative-slope runs need.
    ''' </summary>
    <Theory>
    <InlineData("TextBox1", "a"c, True)>
    <InlineData("TextBox1", "-"c, True)>
    <InlineData("TextBox1", "7"c, False)>
    <InlineData("TextBox3", "-"c, False)>
    <InlineData("TextBox14", "x"c, True)>
    Public Sub InputBoxesTakeOnlyNumbers(caja As String, tecla As Char, rechazada As Boolean)
        Dim f = Ventanas.FGV
        ' Designer controls are reached as non-public instance properties, looked up by name.
        Dim c = CType(f.GetType().GetProperty(caja, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), TextBox)
        Dim e As New KeyPressEventArgs(tecla)
        ' OnKeyPress is protected, so it is called through reflection to raise the box's KeyPress
        ' handlers; Handled set to True means the key was rejected.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
        Assert.Equal(rechazada, e.Handled)
    End Sub
End Class
