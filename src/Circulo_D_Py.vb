''' <summary>
''' Returns the first diameter D, scanning upward from just above y, whose wetted perimeter at depth
''' y equals P. It uses the same scan-then-bisect scheme as DD_Py_Circulo, but only the first root
''' found is kept.
''' </summary>
Module Circulo_D_Py
    Public Function D_Py_Circulo(P As Double, y As Double) As Double
        Dim D, D0, D1, D_inf, D_sup, f0, f1, f_media As Double
        Dim I_, iter_max As Integer
        Dim err, Sol, k As Double

        I_ = 1
        iter_max = 1000
        err = 0.001
        D0 = y + 0.000001
        D1 = D0 + err
        Sol = 1

        If y <= 0 Then
            D = -2
        Else
            Dim alfa As Double

            ' D1 steps by err = 0.001 up to about 51·y, so y = 2 means at most 100 000
            ' evaluations.
            For k = 1 To y * 50 / err Step 1
                D1 = D1 + err
                alfa = (D0 - 2 * y) / D0
                f0 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D0 - P
                alfa = (D1 - 2 * y) / D1
                f1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D1 - P
                ' A sign change between D0 and D1 brackets a root. f0 stays at the same D0 until a
                ' root is found.
                If f0 * f1 < 0 Then
                    D_inf = D0
                    D_sup = D1
                    D = (D_inf + D_sup) / 2

                    alfa = (D_sup - 2 * y) / D_sup
                    f1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_sup - P
                    alfa = (D - 2 * y) / D
                    f_media = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D - P

                    ' I_ carries over between brackets, so later roots get whatever remains of the
                    ' 1000 iterations.
                    Do
                        I_ = I_ + 1
                        If f1 * f_media > 0 Then
                            D_sup = D
                        Else
                            D_inf = D
                        End If
                        D = (D_inf + D_sup) / 2
                        alfa = (D_sup - 2 * y) / D_sup
                        f1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_sup - P
                        alfa = (D - 2 * y) / D
                        f_media = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D - P
                    Loop While Math.Abs(f_media) >= 0.0000000000001 And I_ < iter_max

                    ' Moving D0 to D_sup lets the scan continue past this root. Later roots raise
                    ' Sol but are not returned.
                    D0 = D_sup
                    If Sol = 1 Then
                        D_Py_Circulo = D
                    End If
                    Sol = Sol + 1
                End If
            Next k
        End If
        ' The function-name variable is assigned only when a root is found; otherwise it keeps the
        ' Double default of 0.
        Return D_Py_Circulo
    End Function

End Module
