''' <summary>
''' Checks calculation routines without opening any window: the classification of gradually varied
''' flow profiles and their march directions, the keeping of a boundary depth inside its zone, and
''' trapezoid section properties at a known depth.
''' </summary>
Public Class RulesTests
    <Theory>
    <InlineData(2.0, 1.0, 3.0, 0.001, "M1", -1, -1)>
    <InlineData(2.0, 1.0, 1.5, 0.001, "M2", -1, 1)>
    <InlineData(2.0, 1.0, 0.5, 0.001, "M3", 1, 1)>
    <InlineData(1.0, 2.0, 3.0, 0.01, "S1", -1, -1)>
    <InlineData(1.0, 2.0, 1.5, 0.01, "S2", 1, -1)>
    <InlineData(1.0, 2.0, 0.5, 0.01, "S3", 1, 1)>
    <InlineData(1.0, 1.0, 1.5, 0.01, "C1", -1, -1)>
    <InlineData(1.0, 1.0, 1.0, 0.01, "C2", 0, 0)>
    <InlineData(1.0, 1.0, 0.5, 0.01, "C3", 1, 1)>
    <InlineData(0.0, 1.0, 1.5, 0.0, "H2", -1, 1)>
    <InlineData(0.0, 1.0, 0.5, 0.0, "H3", 1, 1)>
    <InlineData(0.0, 1.0, 1.0, -0.01, "A2", -1, 1)>
    <InlineData(0.0, 1.0, 0.5, -0.01, "A3", 1, 1)>
    Public Sub ProfileZoneAndMarchDirections(yn As Double, yc As Double, y As Double, S As Double, perfil As String, hx As Integer, hy As Integer)
        ' The letter comes from comparing yn with yc (M above, S below, C equal), or from the
        ' slope (H when it is zero, A when it is negative); the digit comes from y: 3.0 above both
        ' depths gives 1, 1.5 between them gives 2, 0.5 below both gives 3.
        Assert.Equal(perfil, tipo_perfil(yn, yc, y, S))
        Assert.Equal(hx, direccion_hx(yn, yc, y, S, perfil))
        Assert.Equal(hy, direccion_hy(yn, yc, y, S, perfil))
    End Sub

    <Theory>
    <InlineData(2.5, 3.0, "M1", 2.5)>
    <InlineData(1.5, 1.2, "M2", 1.5)>
    <InlineData(0.8, 0.5, "M3", 0.8)>
    <InlineData(2.5, 3.0, "S1", 2.5)>
    <InlineData(1.5, 0.5, "H2", 1.5)>
    <InlineData(0.7, 0.7, "XX", 0.7)>
    Public Sub BoundaryDepthWithinItsZoneIsKept(yf As Double, yi As Double, perfil As String, esperado As Double)
        ' yc = 1, yn = 2 (M zones) and yn = 0.5 against yc = 2 (S1): no message is reached on these paths.
        Dim yc As Double = If(perfil = "S1", 2.0, 1.0)
        Dim yn As Double = If(perfil = "S1", 0.5, 2.0)
        ' Every row expects yf back unchanged, including the unrecognised profile XX.
        Assert.Equal(esperado, CDbl(FGV_condiciones(yf, yi, yc, yn, perfil)))
    End Sub

    <Fact>
    Public Sub TrapezoidSectionAtKnownDepth()
        ' b = 2, k = 1.5 both sides, y = 1
        Assert.Equal(3.5, A_byk_trapecio(2, 1.5, 1.5, 1), 4)
        ' A = b·y + (k+k1)y²/2 = 3.5 and T = b + (k+k1)y = 5; P = 2 + 2·√3.25 ≈ 5.6056, so R = A/P
        ' ≈ 0.6244.
        Assert.Equal(5.6056, P_byk_trapecio(2, 1.5, 1.5, 1), 4)
        Assert.Equal(5.0, T_byk_trapecio(2, 1.5, 1.5, 1), 4)
        Assert.Equal(0.6244, R_byk_trapecio(2, 1.5, 1.5, 1), 4)
        ' different side slopes: k = 1, k1 = 2
        Assert.Equal(3.5, A_byk_trapecio(2, 1, 2, 1), 4)
        Assert.Equal(5.0, T_byk_trapecio(2, 1, 2, 1), 4)
    End Sub
End Class
