' Depth from hydraulic radius, base width and equal side slopes k.
Option Strict Off
Module Trapecio_Y_Rbk
    Public Function Y_Rbk_trapecio(Rh As Double, b As Double, k As Double) As Double ' tirante en función de Rh,b y k
        Dim y As Double
        If k = 0 Then
            y = b * Rh / (b - 2 * Rh)
        Else

            ' Positive root of k·y² + (b − 2·Rh·sqrt(k²+1))·y − Rh·b = 0, which comes from Rh·P =
            ' A.
            y = (((2 * Rh * (k ^ 2 + 1) ^ 0.5 - b) ^ 2 + (4 * b * k * Rh)) ^ 0.5 + 2 * Rh * (k ^ 2 + 1) ^ 0.5 - b) / (2 * k)

        End If
        Return y
    End Function
End Module
