Module TC_Circular
    ''' <summary>
    ''' Bisects for the critical depth, where A^3/T equals Kc, between 0.00001 and D; T is 0 at
    ''' y = D, so A^3/T grows without bound there and a root is always bracketed for D &gt; 0.
    ''' </summary>
    Public Function Circular_TC(ByVal D As Double, ByVal Kc As Double) As Double
        Dim Dy1, Dy2, E, G, H, i, Max, x As Double
        Const TOL As Double = 0.0000000000001
        x = 0.00001
        Dy1 = D
        Dy2 = (x + Dy1) / 2
        E = (A_Dy_circulo(D, x) ^ 3) / T_Dy_Circulo(D, x) - Kc
        G = (A_Dy_circulo(D, Dy1) ^ 3) / T_Dy_Circulo(D, Dy1) - Kc
        H = (A_Dy_circulo(D, Dy2) ^ 3) / T_Dy_Circulo(D, Dy2) - Kc
        If Not (E * G < 0) Then
            MsgBox("Disminur el gasto o aumentar el diámetro")
            ' A negative depth marks no solution; callers must check for it.
            Dy2 = -2
        Else
            i = 1
            Max = 1000
            While ((Math.Abs(H) >= TOL) And (i < Max))
                i = i + 1
                If (G * H > 0) Then
                    Dy1 = Dy2
                Else
                    x = Dy2
                End If
                Dy2 = (x + Dy1) / 2
                G = (A_Dy_circulo(D, Dy1) ^ 3) / T_Dy_Circulo(D, Dy1) - Kc
                H = (A_Dy_circulo(D, Dy2) ^ 3) / T_Dy_Circulo(D, Dy2) - Kc
            End While
        End If
        Circular_TC = Dy2
    End Function
End Module
