' Subtracts the horizontal spread k·y of each side from the top width T.
Option Strict On
Option Explicit On

Module Trapecio_B_Tyk
    Function B_Tyk_trapecio(ByVal T As Double, ByVal k As Double, ByVal y As Double) As Double
        Dim b As Double = T - (2 * y * k)
        Return b
    End Function

End Module
