' Top water width of a trapezoid with two side slopes at depth y.
Option Strict Off
Module Trapecio_T_byk
    Public Function T_byk_trapecio(b As Double, k As Double, k1 As Double, y As Double) As Double 'b:solera,k:talud,y:tirante normal
        Dim T As Double
        ' For example, b=2, y=1 and k=k1=1 give 2+1+1 = 4.
        T = b + y * k + y * k1

        Return T
    End Function

End Module
