''' <summary>
''' Area of a circle of diameter D filled to depth y; it is 0 when y ≤ 0 or y &gt; D.
''' </summary>
Module Circulo_A_Dy
    Public Function A_Dy_circulo(D As Double, y As Double) As Double
        Dim A As Double 'Area
        Dim alfa As Double

        If y <= 0 Then
            A = 0
        ElseIf D > y Then
            alfa = (2 * y - D) / D
            ' The Atan term is arcsin(alfa), so y = D/2 gives alfa = 0 and an area of πD²/8.
            A = (2 * y - D) / 2 * (D * y - y ^ 2) ^ (1 / 2) + (D ^ 2) / 4 * Math.Atan(alfa / Math.Sqrt(-alfa * alfa + 1)) + 3.141592653589 * D ^ 2 / 8
        ElseIf D = y Then
            A = Math.PI * D ^ 2 / 4
        Else
            A = 0
        End If
        Return A
    End Function
End Module
