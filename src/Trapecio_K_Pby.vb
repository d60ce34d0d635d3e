' Inverts P = b + 2y√(k²+1) for the slope k. If (P − b)/(2y) is below 1, the root is NaN.
Option Strict On
Option Explicit On

Module Trapecio_K_Pby
    Function K_Pby_trapecio(ByVal P As Double, ByVal b As Double, ByVal y As Double) As Double
        Dim k As Double
        ' Sides that are exactly vertical take this branch and give k = 0 directly.
        If (P - b - 2.0 * y) = 0 Then
            k = 0
        Else
            k = ((((P - b) / (2.0 * y)) ^ 2 - 1) ^ 0.5)
        End If
        Return k
    End Function

End Module
