' Returns the ratio of segment area to arc length for width T and depth y. It builds the area as
' in A_Ty_parabola and the arc length as in P_Ty_parabola.
Option Strict On
Option Explicit On

Module Parabola_R_Ty
    Function R_Ty_parabola(ByVal T As Double, ByVal y As Double) As Double

        Dim P As Double
        Dim A As Double
        Dim R As Double
        Dim num_a As Double = 4 * y / T

        If y <= 0 Or T <= 0 Then
            R = 0
        ElseIf num_a < 1.0 Then
            P = T + 8 / 3 * y ^ 2 / T
            A = 2 / 3 * T * y
            ' T = 4 and y = 0.5 give P ≈ 4.1667 and A ≈ 1.3333, so R = 0.32.
            R = A / P
        Else
            P = T / 2 * ((1 + num_a ^ 2) ^ 0.5 + 1 / num_a * Math.Log(num_a + (1 + num_a ^ 2) ^ 0.5))
            A = 2 / 3 * T * y
            R = A / P
        End If

        R_Ty_parabola = R
    End Function

End Module
