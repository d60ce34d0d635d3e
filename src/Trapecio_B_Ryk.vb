' Solves R·(b + 2y√(k²+1)) = b·y + k·y² for b. When Rh equals y, the denominator is zero.
Option Strict On
Option Explicit On

Module Trapecio_B_Ryk

    Function B_Ryk_trapecio(ByVal Rh As Double, ByVal k As Double, ByVal y As Double) As Double
        Dim b As Double
        b = (k * y ^ 2 - 2 * Rh * y * (k ^ 2 + 1) ^ 0.5) / (Rh - y)
        Return b
    End Function

End Module
