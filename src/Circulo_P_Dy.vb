''' <summary>
''' Wetted perimeter D·(π/2 − arcsin((D − 2y)/D)) at depth y: y = D/2 gives πD/2, and y ≤ 0 or y
''' &gt; D gives 0.
''' </summary>
Module Circulo_P_Dy
    Public Function P_Dy_Circulo(D As Double, y As Double) As Double
        Dim P As Double
        Dim alfa As Double
        If y <= 0 Then
            P = 0
        ElseIf D >= y Then
            alfa = (D - 2 * y) / D
            P = -(Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) - 3.141592653589 / 2) * D
        Else
            P = 0
        End If
        Return P
    End Function
    
End Module
