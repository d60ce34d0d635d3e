Option Strict Off
Module Trapecio_Y_Tbk
    Public Function Y_Tbk_trapecio(T As Double, b As Double, k As Double) As Double 'tirante en función de T,b y k
        Dim y As Double
        If k = 0 Then
            ' With vertical walls T equals b at any depth, so 0 is returned after the message.
            MsgBox("función no calculable")
        Else
            y = (T - b) / (2 * k)
        End If

        Return y

    End Function
End Module
