' Hydraulic radius of a trapezoid with two side slopes: flow area divided by wetted perimeter.
Option Strict Off
Module Trapecio_R_h
    Public Function R_byk_trapecio(b As Double, k As Double, k1 As Double, y As Double) As Double 'R:radio hidraúlico, b=solera, k=talud,y=tirante normal
        Dim R As Double
        ' The denominator matches P_byk_trapecio, and b=y=0 gives 0/0, which returns NaN.
        R = (b * y + (k / 2) * y ^ 2 + (k1 / 2) * y ^ 2) / (b + y * (k ^ 2 + 1) ^ 0.5 + y * (k1 ^ 2 + 1) ^ 0.5)
        Return R
    End Function

End Module
