' Depth from wetted perimeter, inverting P = b + 2y·sqrt(k²+1) for equal side slopes.
Option Strict Off
Module Trapecio_Y_Pbk
    Public Function Y_Pbk_trapecio(P As Double, b As Double, k As Double) As Double
        Dim y As Double

        y = (P - b) / (2 * (k ^ 2 + 1) ^ 0.5)
        Return y
    End Function
End Module
