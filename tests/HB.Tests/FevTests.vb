''' <summary>
''' Runs the spatially varied flow window on a trapezoid and checks where it puts the control
''' section. Calcular fills the eight inputs, computes and reads the x, y, Q rows of the table. On
''' every row it checks that Q = Qi + q·x within 0.001, so each test gets a table already known to
''' follow the lateral inflow.
''' </summary>
Public Class FevTests
    ''' <summary>b = 2, k = 1, L = 100 unless given, n = 0.015, α = 1; returns the rows x, y, Q of the table.</summary>
    Private Shared Function Calcular(q As String, Qi As String, S As String, Optional L As String = "100") As Double()()
        Dim f = Ventanas.FEV
        f.Show()
        Dim cajas = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8}
        Dim valores = {"2", "1", L, q, Qi, S, "0.015", "1"}
        For i = 0 To 7
            cajas(i).Text = valores(i)
        Next
        f.Button1.PerformClick()
        Application.DoEvents()
        Dim filas = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) New Double() {CDbl(r.Cells(0).Value), CDbl(r.Cells(1).Value), CDbl(r.Cells(2).Value)}).ToArray()
        For Each r In filas
            Assert.InRange(r(2) - (Val(Qi) + Val(q) * r(0)), -0.001, 0.001)
        Next
        Return filas
    End Function

    <Fact>
    Public Sub TransitionInsideTheChannelIsTheControl()
        Dim t = Calcular("0.05", "0", "0.05")
        Dim f = Ventanas.FEV
        Dim yt = Trapecial_TC_EV(2, 1, 0.05, 0.05, 0.015)
        ' With Qi = 0 the discharge at x is q·x, so the section reaching the critical discharge
        ' √(g·A³/T) at yt lies at that discharge divided by q.
        Dim xt = Math.Sqrt(9.81 * A_byk_trapecio(2, 1, 1, yt) ^ 3 / T_byk_trapecio(2, 1, 1, yt)) / 0.05
        Assert.Equal(Math.Round(xt, 4), Val(f.TextBox9.Text))
        Assert.Equal(Math.Round(yt, 4), Val(f.TextBox10.Text))
        Assert.InRange(xt, 0.0, 100.0)
        Assert.Equal(0.0, t.First()(0))
        Assert.Equal(100.0, t.Last()(0))
        Assert.Contains(t, Function(r) r(0) = Math.Round(xt, 4) And r(1) = Math.Round(yt, 4))
        Dim d = FEV_perfil(2, 1, 100, xt, yt, 0.05, 0, 0.015, 0.05)
        ' Every tabulated depth must equal, to four decimals, the profile FEV_perfil builds from
        ' the same control point.
        Assert.Equal(t.Select(Function(r) r(1)), d.Select(Function(v) Math.Round(v, 4)))
        Assert.True(Ventanas.graficas.Visible)
        Ventanas.graficas.Hide()
        f.Hide()
    End Sub

    <Fact>
    Public Sub ChannelShorterThan75MetresRunsItsWholeLength()
        Dim t = Calcular("0.05", "0", "0.05", "50")
        Assert.Equal(0.0, t.First()(0))
        Assert.Equal(50.0, t.Last()(0))
        Ventanas.graficas.Hide()
        Ventanas.FEV.Hide()
    End Sub

    <Theory>
    <InlineData("0.1", "0", "0.01", 100.0)>
    <InlineData("0.05", "1", "0.05", 0.0)>
    Public Sub ControlOutsideMovesToTheNearerEnd(q As String, Qi As String, S As String, extremo As Double)
        Dim t = Calcular(q, Qi, S)
        Dim f = Ventanas.FEV
        ' Qx is the discharge at the end where the control is expected; its critical depth, from
        ' kc = Qx²/g, must be the control depth shown.
        Dim Qx = Val(Qi) + Val(q) * extremo
        Assert.Equal(extremo, Val(f.TextBox9.Text))
        Assert.Equal(Math.Round(TC_Trapecial.Trapecial_TC(2, 1, 1, Qx ^ 2 / 9.81), 4), Val(f.TextBox10.Text))
        Assert.Equal(0.0, t.First()(0))
        Assert.Equal(100.0, t.Last()(0))
        f.Hide()
    End Sub
End Class
