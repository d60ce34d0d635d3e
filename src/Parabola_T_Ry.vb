' Finds by bisection the width T, searched over [bd, 100], at which the ratio of area to arc
' length for a parabola of depth y equals R. Each evaluation builds the arc length with the two
' branches of P_Ty_parabola and the area as 2/3·T·y, at the upper end t2 and at the midpoint t1.
' The halving keeps the side where those two residuals differ in sign. For example, R = 0.32 and y
' = 0.5 have their root at T = 4, matching R_Ty_parabola(4, 0.5).
Option Strict On
Option Explicit On

Module Parabola_T_Ry
    Function T_Ry_parabola(ByVal R As Double, ByVal y As Double) As Double

        Dim A As Double, num_a As Double, P1 As Double, R1 As Double
        Dim x1 As Double
        Dim x0 As Double
        Dim t0 As Double
        Dim t1 As Double
        Dim t2 As Double
        Dim itera As Integer, iteramax As Integer
        Dim bd As Double
        ' If R or y is not positive, the function returns 0 without searching.
        If R <= 0 Or y <= 0 Then
            t1 = 0
        Else
            itera = 1 : iteramax = 100
            bd = 0.0000000000001
            t0 = bd
            ' The upper end is fixed at 100, so no width above 100 can be returned, and the first
            ' midpoint is about 50 for any input.
            t2 = 100

            t1 = (t0 + t2) / 2

            num_a = 4 * y / t2
            If num_a < 1.0 Then
                P1 = t2 + 8 / 3 * y ^ 2 / t2
                A = 2 / 3 * t2 * y
                R1 = A / P1
            Else
                P1 = t2 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                A = 2 / 3 * t2 * y
                R1 = A / P1
            End If
            ' x1 is the residual at the upper end. Comparing its sign with x0 decides which half
            ' keeps the root.
            x1 = R1 - R

            num_a = 4 * y / t1
            If num_a < 1.0 Then
                P1 = t1 + 8 / 3 * y ^ 2 / t1
                A = 2 / 3 * t1 * y
                R1 = A / P1
            Else
                P1 = t1 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                A = 2 / 3 * t1 * y
                R1 = A / P1
            End If
            x0 = R1 - R

            ' cálculo del tirante y 
            While Math.Abs(x0) >= bd And itera < iteramax
                itera = itera + 1
                ' Matching signs at t1 and t2 mean the root is not between them, so the upper end
                ' drops to t1. Otherwise the root lies in [t1, t2] and the lower end rises.
                If x1 * x0 > 0 Then
                    t2 = t1
                Else
                    t0 = t1
                End If
                t1 = (t0 + t2) / 2

                ' This is recomputed on every pass because t2 may have just changed.
                num_a = 4 * y / t2
                If num_a < 1.0 Then
                    P1 = t2 + 8 / 3 * y ^ 2 / t2
                    A = 2 / 3 * t2 * y
                    R1 = A / P1
                Else
                    P1 = t2 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                    A = 2 / 3 * t2 * y
                    R1 = A / P1
                End If
                x1 = R1 - R

                num_a = 4 * y / t1
                If num_a < 1.0 Then
                    P1 = t1 + 8 / 3 * y ^ 2 / t1
                    A = 2 / 3 * t1 * y
                    R1 = A / P1
                Else
                    P1 = t1 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                    A = 2 / 3 * t1 * y
                    R1 = A / P1
                End If
                x0 = R1 - R
            End While
        End If

        ' The midpoint is returned even when the cap ended the loop, so getting a result does not
        ' guarantee that |x0| is below bd.
        Return t1
    End Function

End Module
