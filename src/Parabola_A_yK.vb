' Gets the width T from depth and k through T_yk_parabola, then returns the area 2/3·T·y, or 0 for
' non-positive y.
Option Strict On
Option Explicit On

Module Parabola_A_yK
    Function A_yk_parabola(ByVal y As Double, ByVal k As Double) As Double
        Dim T As Double = T_yk_parabola(y, k)
        Dim A As Double

        If y <= 0 Then
            A = 0
        Else
            A = 2 / 3 * T * y
        End If

        A_yk_parabola = A
    End Function

End Module
