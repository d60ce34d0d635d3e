''' <summary>
''' Returns specific energy y·cos θ + αQ²/(2gA²), with θ in radians; A = 0 yields infinity.
''' </summary>
Module Energia_especifica

    Public Function Energia_Esp(A As Double, g As Double, y As Double, Q As Double, alpha As Double, theta As Double) As Double

        Dim E As Double
        E = (y * Math.Cos(theta)) + ((alpha * Math.Pow(Q, 2)) / (2 * g * (Math.Pow(A, 2))))
        Return E

    End Function


End Module
