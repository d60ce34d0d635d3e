''' <summary>
''' Finds by bisection the depth at which A^(5/3)/P^(2/3) equals Kn, using A_Dy_circulo and
''' P_Dy_Circulo, searching between a fixed fraction of D and D itself. It returns -2 when both ends
''' give residuals of the same sign. Besides the residual and iteration limits, it stops once
''' successive midpoints differ relatively by no more than 1e-4.
''' </summary>
Module TN_sup_Circular
    Public Function Circular_sup_TN(ByVal D As Double, ByVal Kn As Double) As Double
        Dim Dy0, Dy1, Dy2, E, G, H, i, l, Area0, Area1, area2, perim0, perim1, perim2, Max, Iteracio, x, z As Double
        Const TOL As Double = 0.0000000000001
        x = D * 0.938181216162
        Dy1 = D
        Dy2 = (x + Dy1) / 2
        ' z starts at half the first midpoint m, so the first relative change is 2(m -
        ' m/2)/(1.5m), about 0.667, and that test does not block entry to the loop.
        z = (x + Dy1) / 4
        Area0 = A_Dy_circulo(D, x)
        Area1 = A_Dy_circulo(D, Dy1)
        area2 = A_Dy_circulo(D, Dy2)
        perim0 = P_Dy_Circulo(D, x)
        perim1 = P_Dy_Circulo(D, Dy1)
        perim2 = P_Dy_Circulo(D, Dy2)

        E = ((Area0 ^ (5 / 3)) / (perim0 ^ (2 / 3))) - Kn
        G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
        H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn

        If (E * G > 0) Then
            Dy2 = -2
        Else
            i = 1
            Max = 1000
            While ((Math.Abs(H) >= TOL) And (i < Max) And ((Math.Abs(2 * (Dy2 - z) / (Dy2 + z))) > 0.0001))
                i = i + 1
                If (G * H > 0) Then
                    Dy1 = Dy2
                Else
                    x = Dy2
                End If
                z = Dy2
                Dy2 = (x + Dy1) / 2
                Area1 = A_Dy_circulo(D, Dy1)
                area2 = A_Dy_circulo(D, Dy2)
                perim1 = P_Dy_Circulo(D, Dy1)
                perim2 = P_Dy_Circulo(D, Dy2)
                G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
            End While
        End If
        Circular_sup_TN = Dy2
    End Function
End Module
