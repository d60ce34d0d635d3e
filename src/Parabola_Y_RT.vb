' Finds by bisection the depth y, searched over [bd, 100], at which the ratio of area to arc
' length for a parabola of width T equals R. Each pass builds the arc length with the two branches
' of P_Ty_parabola and the area as 2/3·T·y, at the upper end y2 and at the midpoint y1. It keeps
' the half whose end residuals differ in sign, and it stops when the midpoint residual is below bd
' or after the 1000-iteration cap. For example, T = 4 and R = 0.32 have their root at y = 0.5,
' matching R_Ty_parabola(4, 0.5).
Option Strict On
Option Explicit On

Module Parabola_Y_RT
    Function Y_RT_parabola(ByVal R As Double, ByVal T As Double) As Double

        Dim A As Double, num_a As Double, P1 As Double
        Dim x1 As Double
        Dim x0 As Double
        Dim y0 As Double
        Dim y1 As Double
        Dim y2 As Double
        Dim itera1 As Integer, itera0b As Integer
        Dim bd As Double
        Dim R1 As Double

        ' If R or T is not positive, the function returns 0 without searching.
        If R <= 0 Or T <= 0 Then
            y1 = 0
        Else
            itera1 = 1 : itera0b = 1000
            bd = 0.0000000000001
            y0 = bd
            ' No depth above 100 can be returned, and the first midpoint is about 50 for any
            ' input.
            y2 = 100

            y1 = (y0 + y2) / 2

            num_a = 4 * y2 / T
            If num_a < 1.0 Then
                P1 = T + 8 / 3 * y2 ^ 2 / T
                A = 2 / 3 * T * y2
                R1 = A / P1
            Else
                P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                A = 2 / 3 * T * y2
                R1 = A / P1
            End If
            ' x1 is the residual at the top of the bracket. Comparing its sign with x0 chooses the
            ' half that keeps the root.
            x1 = R1 - R

            num_a = 4 * y1 / T
            If num_a < 1.0 Then
                P1 = T + 8 / 3 * y1 ^ 2 / T
                A = 2 / 3 * T * y1
                R1 = A / P1
            Else
                P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                A = 2 / 3 * T * y1
                R1 = A / P1
            End If
            x0 = R1 - R

            While Math.Abs(x0) >= bd And itera1 < itera0b
                itera1 = itera1 + 1
                ' Matching signs at y1 and y2 mean the root is not between them, so y2 drops to
                ' y1. Otherwise y0 rises to y1.
                If x1 * x0 > 0 Then
                    y2 = y1
                Else
                    y0 = y1
                End If
                y1 = (y0 + y2) / 2

                ' The upper residual is recomputed because y2 may have just changed.
                num_a = 4 * y2 / T
                If num_a < 1.0 Then
                    P1 = T + 8 / 3 * y2 ^ 2 / T
                    A = 2 / 3 * T * y2
                    R1 = A / P1
                Else
                    P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                    A = 2 / 3 * T * y2
                    R1 = A / P1
                End If
                x1 = R1 - R

                num_a = 4 * y1 / T
                If num_a < 1.0 Then
                    P1 = T + 8 / 3 * y1 ^ 2 / T
                    A = 2 / 3 * T * y1
                    R1 = A / P1
                Else
                    P1 = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                    A = 2 / 3 * T * y1
                    R1 = A / P1
                End If
                x0 = R1 - R

            End While

        End If
        ' The midpoint is returned even when the cap, not the tolerance, ended the loop.
        Return y1
    End Function

End Module
