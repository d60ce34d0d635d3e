Option Strict On
Option Explicit On

Module Trapecio_K_Aby
    ''' <summary>
    ''' Inverse of A = b y + k y². A = 3, b = 2 and y = 1 give k = 1.
    ''' </summary>
    Function K_Aby_trapecio(ByVal A As Double, ByVal b As Double, ByVal y As Double) As Double
        ' Conocidos el area, la base y el tirante calcula el talud
        ' b ancho de base o solera  [m]
        ' y tirante [m]
        ' k pendiente del talud [m/m]
        ' A area mojada [m2]

        Dim k As Double
        ' This also catches y = 0 with A = 0, which would otherwise give 0/0.
        If ((A - b * y) = 0) Then
            k = 0
        Else
            k = (A - b * y) / y ^ 2
        End If
        Return k
    End Function

End Module
