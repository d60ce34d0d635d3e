' Finds by bisection the depth y, searched over [bd, 100], at which the arc length of a parabola
' of width T equals P. On each pass the arc length is rebuilt with the two branches of
' P_Ty_parabola, at the upper end y2 and at the midpoint y1. The half whose end residuals differ
' in sign is kept. The search ends when the midpoint residual is below bd or the 1000-iteration
' cap is hit, and it returns the midpoint.
Option Strict On
Option Explicit On

Module Parabola_Y_PT
    Function Y_PT_parabola(P As Double, T As Double) As Double

        Dim P1 As Double, num_a As Double
        Dim x1 As Double
        Dim x0 As Double
        Dim y0 As Double
        Dim y1 As Double
        Dim y2 As Double
        Dim itera1 As Integer, itera0b As Integer
        Dim bd As Double

        ' If P or T is not positive, the function returns 0 without searching.
        If P <= 0 Or T <= 0 Then
            y1 = 0
        Else
            itera1 = 1 : itera0b = 1000
            bd = 0.0000000000001
            y0 = bd
            y2 = 100

            y1 = (y0 + y2) / 2

            ' calcula el primer intervalo
            num_a = 4 * y2 / T
            If num_a < 1.0 Then
                P1 = T + 8 / 3 * y2 ^ 2 / T
            Else
                P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
            End If
            ' As y approaches 0 the arc length tends to T. A target P below T therefore gives
            ' residuals of a single sign, and the bracket halves toward bd.
            x1 = P1 - P

            num_a = 4 * y1 / T
            If num_a < 1.0 Then
                P1 = T + 8 / 3 * y1 ^ 2 / T
            Else
                P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
            End If
            x0 = P1 - P

            While Math.Abs(x0) >= bd And itera1 < itera0b
                itera1 = itera1 + 1
                ' Matching signs at y1 and y2 put the root below y1, so the top end moves down.
                ' Otherwise the bottom end moves up.
                If x1 * x0 > 0 Then
                    y2 = y1
                Else
                    y0 = y1
                End If
                y1 = (y0 + y2) / 2

                ' The upper residual is recomputed because y2 may have just moved.
                num_a = 4 * y2 / T
                If num_a < 1.0 Then
                    P1 = T + 8 / 3 * y2 ^ 2 / T
                Else
                    P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                End If
                x1 = P1 - P

                num_a = 4 * y1 / T
                If num_a < 1.0 Then
                    P1 = T + 8 / 3 * y1 ^ 2 / T
                Else
                    P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                End If
                x0 = P1 - P
            End While

        End If

        ' The midpoint is returned whether the loop converged or hit the cap.
        Return y1
    End Function

End Module
