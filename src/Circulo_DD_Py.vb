''' <summary>
''' Finds a diameter D whose wetted perimeter at depth y, by the P_Dy_Circulo formula, equals P, and
''' prefers a second match over the first. A coarse scan walks D upward from just above y and
''' watches the sign of f(D) = perimeter − P. Each sign change is refined by bisection. The
''' perimeter is not monotonic in D, so one P can match two diameters.
''' </summary>
Module Circulo_DD_Py
    Public Function DD_Py_Circulo(P As Double, y As Double) As Double
        Dim D, D0, D1, D_inf, D_sup, f0, f1, f_media, alfa As Double
        Dim I_, iter_max As Integer
        Dim err, Sol, k As Double

        I_ = 1
        iter_max = 1000
        err = 0.001
        D0 = y + 0.000001
        D1 = D0 + err

        Sol = 1

        If y <= 0 Then
            DD_Py_Circulo = -2
        Else
            ' This scans about 50·y/err steps, so D1 reaches roughly 51·y; y = 1 means 50 000
            ' steps.
            For k = 1 To y * 50 / err Step 1
                D1 = D1 + err

                alfa = (D0 - 2 * y) / D0
                ' The perimeter equals πy both at D = y and at D = 2y (y = 1 gives π at both),
                ' which is how two roots arise.
                f0 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D0 - P
                alfa = (D1 - 2 * y) / D1
                f1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D1 - P

                If f0 * f1 < 0 Then
                    D_inf = D0
                    D_sup = D1
                    D = (D_inf + D_sup) / 2

                    alfa = (D_sup - 2 * y) / D_sup
                    f1 = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D_sup - P
                    alfa = (D - 2 * y) / D
                    f_media = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D - P


                    ' Each step moves the end whose f shares the midpoint's sign. I_ is never
                    ' reset, so iter_max bounds the steps of all brackets together.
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
                    ' On the next step f0 is evaluated at D_sup, so the scan resumes from the
                    ' right end of the bracket just solved.
                    D0 = D_sup 'cambio para encontrar soluciones distintas sino la fx da positivo
                    ' Sol counts the roots found. Only the first two are stored, so a second root
                    ' overwrites the first.
                    If Sol <= 2 Then
                        DD_Py_Circulo = D
                    End If
                    Sol = Sol + 1
                End If
            Next k
        End If
        ' Returns the function-name variable: -2 for y <= 0, 0 when no root is found.
        Return DD_Py_Circulo
    End Function
End Module
