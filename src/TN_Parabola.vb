''' <summary>
''' Finds by bisection the depth at which A^(5/3)/P^(2/3) equals Kn, using A_yk_parabola and
''' P_yk_parabola with parameter k. Each of thirty outer passes either bisects a bracket whose ends
''' differ in sign or slides the bracket upward by doubling its top. If no sign change is ever seen,
''' Dy2 keeps its default of 0 and that is returned.
''' </summary>
Module TN_Parabola
    Public Function Parabola_TN(ByVal k As Double, ByVal Kn As Double) As Double
        Dim Dy0, Dy1, Dy2, E, G, H, i, Area0, Area1, area2, perim0, perim1, perim2, Max, Iteracio, x As Double
        Const TOL As Double = 0.0000000000001
        x = TOL
        Dy1 = 100
        ' The loop does not stop after a bisection, so later passes re-test the narrowed bracket.
        For L As Integer = 1 To 30
            Area0 = A_yk_parabola(x, k)
            Area1 = A_yk_parabola(Dy1, k)
            perim0 = P_yk_parabola(x, k)
            perim1 = P_yk_parabola(Dy1, k)
            E = ((Area0 ^ (5 / 3)) / (perim0 ^ (2 / 3))) - Kn
            G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
            If (E * G < 0) Then
                Dy2 = (x + Dy1) / 2
                Area1 = A_yk_parabola(Dy1, k)
                area2 = A_yk_parabola(Dy2, k)
                perim1 = P_yk_parabola(Dy1, k)
                perim2 = P_yk_parabola(Dy2, k)
                G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
                i = 1
                Max = 10000
                While ((Math.Abs(H) >= TOL) And (i < Max))
                    i = i + 1
                    If (G * H > 0) Then
                        Dy1 = Dy2
                    Else
                        x = Dy2
                    End If
                    Dy2 = (x + Dy1) / 2
                    Area1 = A_yk_parabola(Dy1, k)
                    area2 = A_yk_parabola(Dy2, k)
                    perim1 = P_yk_parabola(Dy1, k)
                    perim2 = P_yk_parabola(Dy2, k)
                    G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                    H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
                End While
            Else
                ' With no crossing, the old top becomes the bottom and the top doubles, so the
                ' windows go from TOL to 100, then 100 to 200, 200 to 400 and so on.
                x = Dy1
                Dy1 = Dy1 * 2
            End If
        Next L
        Parabola_TN = Dy2
    End Function
End Module
