''' <summary>
''' Chord width 2·√(yD − y²) at depth y: y = D/2 gives D, and y ≤ 0 or y &gt; D gives 0.
''' </summary>
Module Circulo_T_Dy
    Public Function T_Dy_Circulo(D As Double, y As Double) As Double
        Dim T As Double
        If y <= 0 Then
            T = 0
        ElseIf D >= y Then
            T = 2 * (y * D - y ^ 2) ^ (1 / 2)
        Else
            T = 0
        End If
        Return T
    End Function

End Module
