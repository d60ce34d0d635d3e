''' <summary>
''' Returns the Froude number V over √((g·cosθ/alpha)·A/T), rounded to three decimals.
''' </summary>
Module No_Froude
    Public Function Froude(A As Double, g As Double, V As Double, alpha As Double, theta As Double, T As Double) As Double
        Dim Fr As Double
        Fr = Math.Round(V / ((((g * Math.Cos(theta)) / alpha) * (A / T)) ^ 0.5), 3)
        Return Fr
    End Function
End Module
