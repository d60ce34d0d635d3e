' Gets the depth from T and k through y_Tk_parabola, then returns the arc length of the parabola
' over width T, the same way P_Ty_parabola does.
Option Strict On
Option Explicit On

Module Parabola_P_Tk
    Function P_Tk_parabola(ByVal T As Double, ByVal k As Double) As Double
        Dim y As Double = y_Tk_parabola(T, k)
        Dim P As Double
        Dim num_a As Double = 4 * y / T

        If y <= 0 Or T <= 0 Then
            P = 0
        ElseIf num_a < 1.0 Then
            P = T + 8 / 3 * y ^ 2 / T
        Else
            P = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
        End If

        P_Tk_parabola = P
    End Function

End Module
