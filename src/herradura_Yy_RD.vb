' Finds by bisection the depth at which the ratio A_Dy_herradura / P_Dy_herradura equals R,
' searching the lower part of the range from 0.001 up to 0.812803127339·D. That range sits just
' below the one herradura_Y_RD searches. The function first requires the residuals at the two ends
' to differ in sign. It then halves, re-evaluating at the upper end ys and at the midpoint yy2
' until the midpoint residual falls below the tolerance or the cap is reached. A non-positive D or
' a failed bracket returns -2.
Option Strict On
Option Explicit On

Module herradura_Yy_RD
    Function Yy_RD_herradura(ByVal R As Double, ByVal D As Double) As Double
        ' Calculo de y dado R y D en un canal de herradura
        ' R radio hidráulico m
        ' D diametro de la tuberia m
        ' y tirante m
        '''' algoritmo método de la bisección

        Dim xs As Double, xi As Double
        Dim yi As Double, ys As Double

        Dim x1 As Double
        Dim x0 As Double
        Dim x2 As Double
        Dim f As Double

        Dim itera As Integer = 1, iteramax As Integer = 100
        Dim yy1 As Double = 0.001
        Dim yy2 As Double

        Dim a As Double, b As Double
        ' The lower end starts at 0.001 rather than 0, so the first evaluation happens at a
        ' positive depth.
        xi = yy1
        xs = D * 0.812803127339

        f = 1
        If D <= 0 Then
            yy2 = -2
        Else
            b = P_Dy_herradura(D, xi)
            a = A_Dy_herradura(D, xi)
            x1 = (a / b) - R
            b = P_Dy_herradura(D, xs)
            a = A_Dy_herradura(D, xs)
            x0 = (a / b) - R

            ' A strict sign change is required. An endpoint residual of exactly zero also leads to
            ' -2.
            If x1 * x0 < 0 Then
                yi = xi
                ys = xs
                yy2 = (yi + ys) / 2
                b = P_Dy_herradura(D, ys)
                a = A_Dy_herradura(D, ys)
                x0 = (a / b) - R
                b = P_Dy_herradura(D, yy2)
                a = A_Dy_herradura(D, yy2)
                x2 = (a / b) - R

                While Math.Abs(x2) >= 0.0000000000001 And itera < iteramax
                    itera += 1
                    ' If ys and yy2 have residuals of the same sign, the root is below yy2, so ys
                    ' drops to it. Otherwise yi rises.
                    If x0 * x2 > 0 Then
                        ys = yy2
                    Else
                        yi = yy2
                    End If
                    yy2 = (yi + ys) / 2

                    ' The upper residual is recomputed because ys may have just changed.
                    b = P_Dy_herradura(D, ys)
                    a = A_Dy_herradura(D, ys)
                    x0 = (a / b) - R

                    b = P_Dy_herradura(D, yy2)
                    a = A_Dy_herradura(D, yy2)
                    x2 = (a / b) - R
                End While
            Else : yy2 = -2
            End If
        End If
        ' The function returns either the last midpoint, even when the cap stopped the loop, or
        ' -2.
        Return yy2
    End Function

End Module
