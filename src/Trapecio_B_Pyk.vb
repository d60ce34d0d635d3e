' Computes the base as P minus two sloped sides, each of length y·√(k²+1). For example, P = 10, k
' = 0 and y = 2 give 6.
Option Strict On
Option Explicit On

Module Trapecio_B_Pyk
    Function B_Pyk_trapecio(ByVal P As Double, ByVal k As Double, ByVal y As Double) As Double
        Dim b As Double = P - 2 * y * (k ^ 2 + 1) ^ 0.5
        Return b
    End Function

End Module
