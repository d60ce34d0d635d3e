''' <summary>
''' Lower root (D − √(D² − T²))/2 of y² − Dy + T²/4 = 0, the depth with chord width T; T &gt; D
''' returns 0.
''' </summary>
Module Circulo_Y_inferior_TD
    Public Function y_inferior_TD_circulo(T As Double, D As Double) As Double
        Dim y As Double
        If T > D Then
            y = 0
        Else
            y = (-(D ^ 2 - T ^ 2) ^ (1 / 2) + D) / 2
        End If
        Return y
    End Function

End Module
