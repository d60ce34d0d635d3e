''' <summary>
''' Finds the depth y at which a circle of diameter D has flow area A, by bisection between about
''' 1e-13 and D − 0.0001 on the A_Dy_circulo formula minus A. It stops when |f| &lt; 1e-13 or after
''' 1000 iterations, and D ≤ 0 returns 0.
''' </summary>
Module Circulo_Y_AD
    Public Function Y_AD_Circulo(A As Double, D As Double) As Double
        Dim I_, iter_max As Integer
        Dim error_max, y_0, y_1, f_y0, f_y1, f_media, alfa, y As Double
        I_ = 1
        iter_max = 1000

        If D <= 0 Then
            y = 0
        Else
            error_max = 0.0000000000001

            ' error_max doubles as a tiny positive lower depth, where the area is close to 0.
            y_0 = error_max
            ' Stopping 0.0001 short of D keeps alfa below 1, so Sqrt(1 − alfa²) is never 0.
            y_1 = D - 0.0001
            y = (y_0 + y_1) / 2

            alfa = (2 * y_0 - D) / D
            f_y0 = (2 * y_0 - D) / 2 * (D * y_0 - y_0 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A

            alfa = (2 * y_1 - D) / D
            f_y1 = (2 * y_1 - D) / 2 * (D * y_1 - y_1 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A

            alfa = (2 * y - D) / D
            f_media = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A
            Do
                I_ = I_ + 1
                ' Area grows with y, so the end sharing the midpoint's sign is moved. For example,
                ' D = 2 and A = π/2 converge to y = 1.
                If f_y1 * f_media > 0 Then
                    y_1 = y
                Else
                    y_0 = y
                End If
                y = (y_0 + y_1) / 2

                alfa = (2 * y_0 - D) / D
                f_y0 = (2 * y_0 - D) / 2 * (D * y_0 - y_0 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A

                alfa = (2 * y_1 - D) / D
                f_y1 = (2 * y_1 - D) / 2 * (D * y_1 - y_1 ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A

                alfa = (2 * y - D) / D
                f_media = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8 - A


            Loop While Math.Abs(f_media) >= error_max And I_ < iter_max
        End If
        Return y
    End Function

End Module
