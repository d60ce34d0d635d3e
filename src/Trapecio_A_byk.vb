Option Strict On
Option Explicit On

Module Trapecio_A_byk
    ''' <summary>
    ''' k and k1 are the two side slopes, horizontal per unit depth, and each adds its slope/2 times
    ''' y². b = 2, k = k1 = 1 and y = 1 give A = 3.
    ''' </summary>
    Function A_byk_trapecio(ByVal b As Double, ByVal k As Double, ByVal k1 As Double, ByVal y As Double) As Double
        ' Conocidos el canal y su talud
        ' Cálculo del área mojada
        Dim A As Double = b * y + (k / 2) * y ^ 2 + (k1 / 2) * y ^ 2
        Return A
    End Function

End Module
