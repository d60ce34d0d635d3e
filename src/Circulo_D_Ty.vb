''' <summary>
''' Inverts T_Dy_Circulo as D = ((T/2)² + y²)/y, so T = 2 and y = 1 give 2; y ≤ 0 returns 0.
''' </summary>
Module Circulo_D_Ty
    Public Function D_Ty_circulo(T As Double, y As Double) As Double
        Dim D As Double
        If y <= 0 Then
            D = 0
        Else
            D = ((T / 2) ^ 2 + y ^ 2) / (y)
        End If
        Return D
    End Function

End Module
