' Wetted perimeter: the base plus each sloped wall, whose length is y·sqrt(k²+1).
Option Strict Off
Module Trapecio_P_byk
    Public Function P_byk_trapecio(b As Double, k As Double, k1 As Double, y As Double) As Double 'b=solera,k=talud,y=tirante normal
        Dim P As Double
        P = b + y * (k ^ 2 + 1) ^ 0.5 + y * (k1 ^ 2 + 1) ^ 0.5
        Return P
    End Function
End Module
