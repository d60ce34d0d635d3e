''' <summary>
''' Checks each shape's critical-depth solver against the condition A³/T = kc, where kc =
''' αQ²/(g·cosθ). It also checks that Y_a_Trapecial, given a depth on one side of yc, returns a
''' depth on the other side with the same specific energy to six decimals. Here 16/g is kc for Q = 4
''' with α = 1 and θ = 0.
''' </summary>
Public Class CriticalDepthTests
    Private Const g As Double = 9.81

    <Fact>
    Public Sub RectangleGivesClosedFormDepth()
        ' b = 2, Q = 4, α = 1, θ = 0: yc = (q²/g)^(1/3)
        Assert.Equal(0.7415, Math.Round(TC_Trapecial.Trapecial_TC(2, 0, 0, 16 / g), 4))
    End Sub

    <Fact>
    Public Sub EachShapeSatisfiesCriticalCondition()
        Dim kc As Double = 1.5 * 3 ^ 2 / g
        Dim y As Double = TC_Trapecial.Trapecial_TC(1, 1, 2, kc)
        Assert.Equal(kc, A_byk_trapecio(1, 1, 2, y) ^ 3 / T_byk_trapecio(1, 1, 2, y), 6)
        y = TC_Circular.Circular_TC(2, kc)
        Assert.InRange(y, 0.0, 2.0)
        Assert.Equal(kc, A_Dy_circulo(2, y) ^ 3 / T_Dy_Circulo(2, y), 6)
        y = TC_Parabola.Parabola_TC(0.5, kc)
        Assert.Equal(kc, A_yk_parabola(y, 0.5) ^ 3 / T_yk_parabola(y, 0.5), 6)
        y = TC_Herradura.Herradura_TC(2, kc)
        Assert.InRange(y, 0.0, 2.0)
        Assert.Equal(kc, A_Dy_herradura(2, y) ^ 3 / T_Dy_herradura(2, y), 6)
    End Sub

    <Theory>
    <InlineData(1.0)>
    <InlineData(0.3)>
    Public Sub AlternateDepthHasSameEnergyAcrossCriticalDepth(y As Double)
        Dim yc As Double = TC_Trapecial.Trapecial_TC(2, 1, 1, 16 / g)
        Dim ya As Double = Y_a_Trapecial(2, g, y, 1, 1, 4, 1, 0)
        ' A negative product puts y and ya on opposite sides of yc: 1.0 lies above yc for this
        ' trapezoid and 0.3 below it.
        Assert.True((y - yc) * (ya - yc) < 0)
        Assert.Equal(Energia_Esp(A_byk_trapecio(2, 1, 1, y), g, y, 4, 1, 0), Energia_Esp(A_byk_trapecio(2, 1, 1, ya), g, ya, 4, 1, 0), 6)
    End Sub
End Class
