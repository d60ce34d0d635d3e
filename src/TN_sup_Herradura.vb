''' <summary>
''' Finds by bisection the depth at which A^(5/3)/P^(2/3) equals Kn, using A_Dy_herradura and
''' P_Dy_herradura, searching between a fixed fraction of D and D. This covers the top band that the
''' bracket in Herradura_TN leaves out. Unlike Herradura_TN, it shows no message: a bracket whose
''' ends share a sign simply returns -2.
''' </summary>
Module TN_sup_Herradura
    Public Function Herradura_sup_TN(ByVal D As Double, ByVal Kn As Double) As Double
        Dim Dy0, Dy1, Dy2, E, G, H, i, l, Area0, Area1, area2, perim0, perim1, perim2, Max, Iteracio, x As Double
        Const TOL As Double = 0.0000000000001
        x = D * 0.938181216162
        Dy1 = D
        Dy2 = (x + Dy1) / 2
        Area0 = A_Dy_herradura(D, x)
        Area1 = A_Dy_herradura(D, Dy1)
        area2 = A_Dy_herradura(D, Dy2)
        perim0 = P_Dy_herradura(D, x)
        perim1 = P_Dy_herradura(D, Dy1)
        perim2 = P_Dy_herradura(D, Dy2)
        E = ((Area0 ^ (5 / 3)) / (perim0 ^ (2 / 3))) - Kn
        G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
        H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn

        If (E * G > 0) Then
            Dy2 = -2
        Else
            i = 1
            Max = 1000
            ' The loop ends after |H| drops below TOL or after 999 halvings. Each halving keeps
            ' the end whose residual sign differs from that of H.
            While ((Math.Abs(H) >= TOL) And (i < Max))
                i = i + 1
                If (G * H > 0) Then
                    Dy1 = Dy2
                Else
                    x = Dy2
                End If
                Dy2 = (x + Dy1) / 2
                Area1 = A_Dy_herradura(D, Dy1)
                area2 = A_Dy_herradura(D, Dy2)
                perim1 = P_Dy_herradura(D, Dy1)
                perim2 = P_Dy_herradura(D, Dy2)
                G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
            End While
        End If
        Herradura_sup_TN = Dy2
    End Function
End Module
