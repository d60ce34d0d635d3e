''' <summary>
''' Finds the diameter D at which flow area divided by wetted perimeter, at depth y, equals R. It
''' bisects between y + 0.0001 and 100·y. Both quantities use the A_Dy_circulo and P_Dy_Circulo
''' formulas, evaluated inline at each end and at the midpoint. If y ≤ 0, or the ends do not
''' straddle R, it returns −2.
''' </summary>
Module Circulo_D_Ry
    Public Function D_Ry_Circulo(R As Double, y As Double) As Double
        Dim D, D_0, D_1, f_D0, f_D1, f_media, Imax, alfa As Double 'f_D0 = f_0 f_D1 = f_1 f_media = f_2
        Dim A_0, A_1, A As Double
        Dim I_, iter_max As Integer
        Dim err, deltaD As Double



        I_ = 1
        iter_max = 1000
        err = 0.0000000000001
        If y <= 0 Then
            D = -2
        Else
            deltaD = 0.0001
            ' Keeping D above y holds both alfa forms inside (−1, 1), so every arcsine term stays
            ' finite.
            D_0 = y + deltaD
            D_1 = y * 100
            D = (D_0 + D_1) / 2

            alfa = (D_0 - 2 * y) / D_0
            ' A_0, A_1 and Imax hold perimeters, not areas. A is reused for the area at whichever
            ' point is being evaluated.
            A_0 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_0
            alfa = (2 * y - D_0) / D_0
            A = (2 * y - D_0) / 2 * (D_0 * y - y ^ 2) ^ (1 / 2) + (D_0 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_0 ^ 2 / 8
            ' For example, y = 1 and D = 2 give an area of π/2 and a perimeter of π, so A/A_0 =
            ' 0.5.
            f_D0 = A / A_0 - R

            alfa = (D_1 - 2 * y) / D_1
            A_1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_1
            alfa = (2 * y - D_1) / D_1
            A = (2 * y - D_1) / 2 * (D_1 * y - y ^ 2) ^ (1 / 2) + (D_1 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_1 ^ 2 / 8
            f_D1 = A / A_1 - R

            alfa = (D - 2 * y) / D
            Imax = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D
            alfa = (2 * y - D) / D
            A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
            f_media = A / Imax - R

            ' Bisection runs only when the residuals at the two ends differ in sign; otherwise −2
            ' is returned.
            If f_D0 * f_D1 < 0 Then
                Do
                    I_ = I_ + 1
                    ' This replaces the end whose residual shares the midpoint's sign, and stops
                    ' when |f_media| < 1e-13 or after 1000 steps.
                    If f_D1 * f_media > 0 Then
                        D_1 = D
                    Else
                        D_0 = D
                    End If
                    D = (D_0 + D_1) / 2

                    alfa = (D_0 - 2 * y) / D_0
                    A_0 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_0
                    alfa = (2 * y - D_0) / D_0
                    A = (2 * y - D_0) / 2 * (D_0 * y - y ^ 2) ^ (1 / 2) + (D_0 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_0 ^ 2 / 8
                    f_D0 = A / A_0 - R

                    alfa = (D_1 - 2 * y) / D_1
                    A_1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_1
                    alfa = (2 * y - D_1) / D_1
                    A = (2 * y - D_1) / 2 * (D_1 * y - y ^ 2) ^ (1 / 2) + (D_1 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_1 ^ 2 / 8
                    f_D1 = A / A_1 - R

                    alfa = (D - 2 * y) / D
                    Imax = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D
                    alfa = (2 * y - D) / D
                    A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
                    f_media = A / Imax - R
                Loop While Math.Abs(f_media) >= err And I_ < iter_max
            Else
                D = -2
            End If
        End If
        Return D
    End Function

End Module
