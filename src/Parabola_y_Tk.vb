Option Strict On
Option Explicit On

Module Parabola_y_Tk
    Function y_Tk_parabola(ByVal T As Double, ByVal k As Double) As Double
        ' y = k T²/4. T = 2 and k = 0.5 give y = 0.5. Abs makes the depth non-negative for a
        ' negative k.
        Dim y As Double = Math.Abs(k * T ^ 2 / 4)
        Return y
    End Function

End Module
