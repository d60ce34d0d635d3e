' Finds by bisection the depth y at which the ratio A_Dy_herradura / P_Dy_herradura equals R. The
' search covers only the upper part of the depth range, from 0.81280312734·D up to D. It first
' checks that the residuals at the two ends differ in sign. It then halves, re-evaluating both
' functions at the upper end ys and at the midpoint y on every pass. Both a non-positive D and a
' failed bracket return -2.
Option Strict On
Option Explicit On

Module herradura_Y_RD
    Function Y_RD_herradura(ByVal R As Double, ByVal D As Double) As Double
        ' Calculo de y dado R y D en un canal de herradura
        ' R radio hidráulico m
        ' D diametro de la tuberia m
        ' y tirante m
        '''' algoritmo método de la bisección

        Dim xi As Double, xs As Double
        Dim yi As Double, ys As Double

        Dim x1 As Double
        Dim x0 As Double
        Dim x2 As Double

        Dim itera As Integer = 1, iteramax As Integer = 100
        Dim yy1 As Double = 0.001
        Dim y As Double

        Dim yyy As Double
        Dim a As Double, b As Double
        xi = D * 0.81280312734
        xs = D
        yyy = 1
        ' -2 lies outside the positive search range, so it cannot be confused with any depth the
        ' search returns.
        If D <= 0 Then
            y = -2
        Else
            b = P_Dy_herradura(D, xi)
            a = A_Dy_herradura(D, xi)
            x1 = (a / b) - R
            b = P_Dy_herradura(D, xs)
            a = A_Dy_herradura(D, xs)
            x0 = (a / b) - R
            ' The test is strict, so a product of exactly zero, where an endpoint already matches
            ' R, also goes to the -2 branch.
            If x1 * x0 < 0 Then
                yi = xi
                ys = xs
                y = (yi + ys) / 2
                b = P_Dy_herradura(D, ys)
                a = A_Dy_herradura(D, ys)
                x0 = (a / b) - R
                b = P_Dy_herradura(D, y)
                a = A_Dy_herradura(D, y)
                x2 = (a / b) - R

                While Math.Abs(x2) >= 0.0000000000001 And itera < iteramax
                    itera += 1
                    ' Matching signs at ys and y put the root below y, so the upper end moves
                    ' down. Otherwise the lower end moves up.
                    If x0 * x2 > 0 Then
                        ys = y
                    Else
                        yi = y
                    End If
                    y = (yi + ys) / 2

                    ' The upper residual is recomputed because ys may have just moved.
                    b = P_Dy_herradura(D, ys)
                    a = A_Dy_herradura(D, ys)
                    x0 = (a / b) - R

                    b = P_Dy_herradura(D, y)
                    a = A_Dy_herradura(D, y)
                    x2 = (a / b) - R
                End While
            Else : y = -2
            End If
        End If
        ' After the cap, the current midpoint is returned even if |x2| is still above the
        ' tolerance.
        Return y
    End Function

End Module
