' Inverts y = k·T²/4 to get k, so T = 2 and y = 1 give k = 1.
Option Strict On
Option Explicit On

Module Parabola_K_Ty
    Function k_Ty_parabola(ByVal T As Double, ByVal y As Double) As Double
        k_Ty_parabola = Math.Abs(4 * y / T ^ 2)
    End Function

End Module
