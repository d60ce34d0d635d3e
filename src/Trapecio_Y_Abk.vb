Option Strict Off
Module Trapecio_Y_Abk
    Public Function Y_Abk_trapecio(A As Double, b As Double, k As Double) As Double  ' tirante en función de A,b y k
        Dim y As Double
        If k = 0 Then 'solo para sección rectangular
            y = A / b
        Else

            ' Positive root of ky² + by − A = 0; A = 3, b = 2, k = 1 gives 1.
            y = (((4 * A * k + b ^ 2) ^ 0.5) - b) / (2 * k)

        End If
        Return y
    End Function
End Module
