' Returns the arc length of a parabola of width T and depth y, or 0 when either input is not
' positive.
Option Strict On
Option Explicit On

Module Parabola_P_Ty
    Function P_Ty_parabola(ByVal T As Double, ByVal y As Double) As Double

        Dim P As Double
        ' A zero T gives an infinite or NaN Double here instead of raising an error, and the guard
        ' below throws that value away.
        Dim num_a As Double = 4 * y / T

        If y <= 0 Or T <= 0 Then
            P = 0
        ElseIf num_a < 1.0 Then
            P = T + 8 / 3 * y ^ 2 / T
        Else
            P = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
        End If

        P_Ty_parabola = P
    End Function

End Module
