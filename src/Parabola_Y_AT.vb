' Inverts A = 2/3·T·y to get the depth, so A = 2.6667 and T = 4 give 1. Non-positive inputs give
' 0.
Option Strict On
Option Explicit On

Module Parabola_Y_AT
    Function Y_AT_parabola(A As Double, T As Double) As Double
        Dim Y As Double

        If T <= 0 Or A <= 0 Then
            Y = 0
        Else
            Y = 3 / 2 * A / T
        End If

        Y_AT_parabola = Y
    End Function

End Module
