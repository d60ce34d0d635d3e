Module TC_Parabola
    ''' <summary>
    ''' Bisects for the critical depth, where A^3/T equals Kc, first doubling the upper bound from
    ''' 100 until the sign changes, as Parabola_TN does for the normal depth.
    ''' </summary>
    Public Function Parabola_TC(ByVal k As Double, ByVal Kc As Double) As Double
        Dim Dy1, Dy2, E, G, H, i, Max, x As Double
        Const TOL As Double = 0.0000000000001
        x = TOL
        Dy1 = 100
        For L As Integer = 1 To 30
            E = (A_yk_parabola(x, k) ^ 3) / T_yk_parabola(x, k) - Kc
            G = (A_yk_parabola(Dy1, k) ^ 3) / T_yk_parabola(Dy1, k) - Kc
            If (E * G < 0) Then
                Dy2 = (x + Dy1) / 2
                H = (A_yk_parabola(Dy2, k) ^ 3) / T_yk_parabola(Dy2, k) - Kc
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
                    G = (A_yk_parabola(Dy1, k) ^ 3) / T_yk_parabola(Dy1, k) - Kc
                    H = (A_yk_parabola(Dy2, k) ^ 3) / T_yk_parabola(Dy2, k) - Kc
                End While
                Exit For
            Else
                x = Dy1
                Dy1 = Dy1 * 2
            End If
        Next L
        ' Dy2 stays 0 if no sign change occurs in all 30 passes.
        Parabola_TC = Dy2
    End Function
End Module
