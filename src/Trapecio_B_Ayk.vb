Option Strict On
Option Explicit On

Module Trapecio_B_Ayk
    ''' <summary>
    ''' Symmetric section only: inverse of A = b y + k y². A = 3, k = 1 and y = 1 give b = 2. y = 0
    ''' divides by zero, and an A below k y² gives a negative b.
    ''' </summary>
    Function B_Ayk_trapecio(ByVal A As Double, ByVal k As Double, ByVal y As Double) As Double
        ' Conocidos el area, el tirante y el talud calcula el ancho de solera
        ' A area mojada [m2]
        ' y tirante [m]
        ' k pendiente del talud [m/m]
        ' b ancho de base o solera  [m]

        Dim b As Double = (A - k * y ^ 2) / y
        Return b
    End Function

End Module
