''' <summary>
''' Upper root (D + √(D² − T²))/2 of the same chord-width equation: T = D gives D/2, and T &gt; D
''' returns 0.
''' </summary>
Module Circulo_Y_superior_TD
    Public Function y_superior_TD_circulo(T As Double, D As Double) As Double
        Dim y As Double
        If T > D Then
            y = 0
        Else
            y = ((D ^ 2 - T ^ 2) ^ (1 / 2) + D) / 2
        End If
        Return y

    End Function

End Module
