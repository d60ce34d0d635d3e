''' <summary>
''' Computes y + αQ²/(2gA²), matching Energia_Esp when θ = 0; A = 0 yields infinity.
''' </summary>
Module Energia_especifica_ycos
    Public Function Energia_Esp_ycos(A As Double, g As Double, y As Double, Q As Double, alpha As Double) As Double

        Dim E As Double
        E = y + ((alpha * Math.Pow(Q, 2)) / (2 * g * (Math.Pow(A, 2))))
        Return E

    End Function
End Module
