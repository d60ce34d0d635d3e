' Inverts y = k·T²/4 to get the width, so y = 1 and k = 1 give T = 2.
Option Strict On
Option Explicit On

Module Parabola_T_yK
    Function T_yk_parabola(ByVal y As Double, ByVal k As Double) As Double
        Dim T As Double
        T = Math.Abs((4 * y / k) ^ 0.5)
        Return T
    End Function

End Module
