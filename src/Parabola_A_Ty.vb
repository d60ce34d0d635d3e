' Returns the parabolic segment area 2/3·T·y, or 0 when the depth y is zero or negative.
Option Strict On
Option Explicit On

Module Parabola_A_Ty
    Function A_Ty_parabola(ByVal T As Double, ByVal y As Double) As Double
        Dim A As Double

        If y <= 0 Then
            A = 0
        Else
            A = 2 / 3 * T * y
        End If

        A_Ty_parabola = A
    End Function

End Module
