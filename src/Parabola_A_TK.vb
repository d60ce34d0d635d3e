' Computes the area 2/3·T·y of a parabolic segment of width T, taking its depth from
' y_Tk_parabola.
Option Strict On
Option Explicit On

Module Parabola_A_TK
    Function A_Tk_parabola(ByVal T As Double, ByVal k As Double) As Double
        Dim y As Double = y_Tk_parabola(T, k)
        Dim A As Double

        If y <= 0 Then
            A = 0
        Else
            A = 2 / 3 * T * y
        End If

        A_Tk_parabola = A
    End Function

End Module
