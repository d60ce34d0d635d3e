' Inverts T = b + 2·k·y to get the slope k, so T = 10, b = 6 and y = 2 give 1.
Option Strict On
Option Explicit On

Module Trapecio_K_Tby
    Function K_Tby_trapecio(ByVal T As Double, ByVal b As Double, ByVal y As Double) As Double
        Dim k As Double
        ' Equal T and b give 0 here, which avoids 0/0 when y is also 0.
        If T - b = 0 Then
            k = 0
        Else
            k = (T - b) / (2 * y)
        End If
        Return k
    End Function

End Module
