''' <summary>
''' Finds the depth y at which flow area over wetted perimeter, for diameter D, equals Rh. Bisection
''' runs between y = 0.001 and y01 = D·0.812803127339, but only when the residual changes sign
''' across that range. Otherwise, or when D ≤ 0, it returns −2. Area and perimeter are computed
''' inline with the A_Dy_circulo and P_Dy_Circulo formulas.
''' </summary>
Module Circulo_y_RD
    Public Function y_RD_Circulo(Rh As Double, D As Double) As Double
        Dim alfa, f_0, f_1, f_media1, A, A_0, y_0, y01, y_a, y_b, y As Double
        Dim I_, iter_max As Integer
        Dim error_max As Double
        I_ = 1
        iter_max = 1000
        error_max = 0.001
        y_0 = error_max
        y01 = D * 0.812803127339

        If D <= 0 Then
            y = -2
        Else
            alfa = (2 * y_0 - D) / D
            ' A_0 is the wetted perimeter, because arcsin((2y − D)/D) + π/2 equals π/2 − arcsin((D
            ' − 2y)/D), the form P_Dy_Circulo uses.
            A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
            A = (2 * y_0 - D) / 2 * (D * y_0 - y_0 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 *
            Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
            ' For example, D = 2 and y = 1 give A = π/2 and A_0 = π, so the ratio is 0.5.
            f_0 = A / A_0 - Rh

            alfa = (2 * y01 - D) / D
            A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
            A = (2 * y01 - D) / 2 * (D * y01 - y01 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 *
            Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
            f_1 = A / A_0 - Rh


            ' Bisection is attempted only when f_0 and f_1 differ in sign; otherwise the else
            ' branch returns −2.
            If f_0 * f_1 < 0 Then
                y_a = y_0
                y_b = y01
                y = (y_a + y_b) / 2

                alfa = (2 * y_b - D) / D
                A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
                A = (2 * y_b - D) / 2 * (D * y_b - y_b ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^
                2 / 8
                f_1 = A / A_0 - Rh

                alfa = (2 * y - D) / D
                A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
                A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^
                2 / 8
                f_media1 = A / A_0 - Rh

                Do
                    I_ = I_ + 1
                    ' This keeps the sign change inside [y_a, y_b] by moving the end whose
                    ' residual matches the midpoint's sign. It stops at |f_media1| < 1e-13 or
                    ' after 1000 steps.
                    If f_1 * f_media1 > 0 Then
                        y_b = y
                    Else
                        y_a = y
                    End If
                    y = (y_a + y_b) / 2

                    alfa = (2 * y_b - D) / D
                    A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
                    A = (2 * y_b - D) / 2 * (D * y_b - y_b ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
                    f_1 = A / A_0 - Rh

                    alfa = (2 * y - D) / D
                    A_0 = (Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 / 2) * D
                    A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
                    f_media1 = A / A_0 - Rh

                Loop While Math.Abs(f_media1) >= 0.0000000000001 And I_ < iter_max
            Else
                y = -2
            End If
        End If
        Return y
    End Function
End Module
