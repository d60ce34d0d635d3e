' Inverts A = 2/3·T·y to get the width, so A = 2.6667 and y = 1 give T = 4.
Option Strict On
Option Explicit On

Module Parabola_T_Ay
    Function T_Ay_parabola(ByVal A As Double, ByVal y As Double) As Double
        Dim T As Double

        If y <= 0 Then
            T = 0
        Else
            T = 3 / 2 * A / y
        End If
        T_Ay_parabola = T
    End Function

End Module
