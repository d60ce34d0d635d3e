''' <summary>
''' Solves for the diameter D whose flow area at depth y equals A, by bisection on D between y +
''' 0.0001 and 100·y. The residual is the A_Dy_circulo area expression minus A. The loop stops when
''' |f| &lt; 1e-13 or after 1000 iterations, and y ≤ 0 returns 0.
''' </summary>
Module Circulo_D_Ay
    Public Function D_Ay_Circulo(A As Double, y As Double) As Double
        Dim I_, iter_max As Integer
        Dim error_max, D, D_0, D_1, f_D0, f_D1, f_media, alfa As Double
        I_ = 1
        iter_max = 1000
        error_max = 0.0000000000001

        If y <= 0 Then
            D = 0
        Else

            ' The lower end sits above y, which keeps alfa = (2y − D)/D below 1 so that Sqrt(1 −
            ' alfa²) stays positive.
            D_0 = y + 0.0001
            D_1 = y * 100
            D = (D_0 + D_1) / 2

            ' Residuals are taken at both ends and at the midpoint before the loop, so the first
            ' comparison already has values.
            alfa = (2 * y - D_0) / D_0
            f_D0 = (2 * y - D_0) / 2 * (D_0 * y - y ^ 2) ^ (1 / 2) + (D_0 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_0 ^ 2 / 8 - A

            alfa = (2 * y - D_1) / D_1
            f_D1 = (2 * y - D_1) / 2 * (D_1 * y - y ^ 2) ^ (1 / 2) + (D_1 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_1 ^ 2 / 8 - A

            alfa = (2 * y - D) / D
            f_media = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A

            Do
                I_ = I_ + 1
                ' The end whose residual has the same sign as the midpoint's is replaced, keeping
                ' a sign change inside [D_0, D_1].
                If f_D1 * f_media > 0 Then
                    D_1 = D
                Else
                    D_0 = D
                End If

                D = (D_0 + D_1) / 2
                alfa = (2 * y - D_0) / D_0
                f_D0 = (2 * y - D_0) / 2 * (D_0 * y - y ^ 2) ^ (1 / 2) + (D_0 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_0 ^ 2 / 8 - A

                alfa = (2 * y - D_1) / D_1
                f_D1 = (2 * y - D_1) / 2 * (D_1 * y - y ^ 2) ^ (1 / 2) + (D_1 ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D_1 ^ 2 / 8 - A

                alfa = (2 * y - D) / D
                f_media = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A
            Loop While Math.Abs(f_media) >= error_max And I_ < iter_max
        End If
        Return D
    End Function

End Module
