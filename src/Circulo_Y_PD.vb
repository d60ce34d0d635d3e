''' <summary>
''' Inverts P_Dy_Circulo as y = D(1 + sin(P/D − π/2))/2, so P = πD/2 gives y = D/2; D ≤ 0 returns 0.
''' </summary>
Module Circulo_Y_PD
    Public Function Y_PD_circulo(P As Double, D As Double) As Double
        Dim y As Double
        If D <= 0 Then
            y = 0
        Else
            y = D * (1 + Math.Sin(P / D - 3.141592653589 / 2)) / 2
        End If
        Return y
    End Function

End Module
