' Finds by bisection the width T, searched over [bd, 100], at which the arc length of a parabola
' of depth y equals P. On each pass it rebuilds the two-branch arc length of P_Ty_parabola at the
' upper end t2 and at the midpoint t1. It keeps the half whose end residuals differ in sign. It
' stops once the midpoint residual drops below bd or the iteration cap is reached.
Option Strict On
Option Explicit On

Module Parabola_T_Py
    Function T_Py_parabola(ByVal P As Double, ByVal y As Double) As Double

        Dim caux As Double, num_a As Double
        Dim x1 As Double
        Dim x0 As Double
        Dim t0 As Double
        Dim t1 As Double
        Dim t2 As Double
        Dim itera As Integer, iteramax As Integer
        Dim bd As Double

        ' If P or y is not positive, the function returns 0 without searching.
        If P <= 0 Or y <= 0 Then
            t1 = 0
        Else
            itera = 1 : iteramax = 100
            bd = 0.0000000000001
            t0 = bd
            t2 = 100

            t1 = (t0 + t2) / 2
            num_a = 4 * y / t2
            If num_a < 1.0 Then
                caux = t2 + 8 / 3 * y ^ 2 / t2
            Else
                caux = t2 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
            End If
            ' x1 is the residual at the upper end. Comparing its sign with x0 decides which half
            ' of the bracket holds the root.
            x1 = caux - P

            num_a = 4 * y / t1
            If num_a < 1.0 Then
                caux = t1 + 8 / 3 * y ^ 2 / t1
            Else
                caux = t1 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
            End If
            x0 = caux - P

            While Math.Abs(x0) >= bd And itera < iteramax
                itera += 1
                ' If t1 and t2 give residuals of the same sign, no root lies between them, so the
                ' upper end moves down to t1. If every residual keeps x1's sign, the bracket
                ' shrinks toward bd until the cap ends the loop.
                If x1 * x0 > 0 Then
                    t2 = t1
                Else
                    t0 = t1
                End If
                t1 = (t0 + t2) / 2

                ' x1 is recomputed because t2 may have just moved.
                num_a = 4 * y / t2
                If num_a < 1.0 Then
                    caux = t2 + 8 / 3 * y ^ 2 / t2
                Else
                    caux = t2 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                End If
                x1 = caux - P

                num_a = 4 * y / t1
                If num_a < 1.0 Then
                    caux = t1 + 8 / 3 * y ^ 2 / t1
                Else
                    caux = t1 / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
                End If
                x0 = caux - P
            End While

        End If

        ' The function returns the midpoint, even when it was the cap that ended the loop.
        Return t1
    End Function

End Module
