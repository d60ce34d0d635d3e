' Gets the width from depth and k through T_yk_parabola, then returns the same two-branch arc
' length as P_Ty_parabola.
Option Strict On
Option Explicit On

Module Parabola_P_yK
    Function P_yk_parabola(ByVal y As Double, ByVal k As Double) As Double
        Dim P As Double
        Dim T As Double = T_yk_parabola(y, k)
        Dim num_a As Double = 4 * y / T

        If y <= 0 Or T <= 0 Then
            P = 0
        ElseIf num_a < 1.0 Then
            P = T + 8 / 3 * y ^ 2 / T
        Else
            P = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
        End If

        P_yk_parabola = P
    End Function

End Module
