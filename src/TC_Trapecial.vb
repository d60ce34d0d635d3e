Module TC_Trapecial
    ''' <summary>
    ''' Bisects for the critical depth, where A^3/T equals Kc for base b with k and k1, doubling the
    ''' upper bound from 100 until the sign changes, as Trapecial_TN does for the normal depth.
    ''' </summary>
    Public Function Trapecial_TC(ByVal b As Double, ByVal k As Double, ByVal k1 As Double, ByVal Kc As Double) As Double
        Dim Dy1, Dy2, E, G, H, i, Max As Double
        Const TOL As Double = 0.0000000000001
        Dim Dy0 As Double
        Dy0 = 0
        Dy1 = 100

        ' With no base, the lower bound starts just above zero depth, where T is not zero.
        If b = 0 Then
            Dy0 = 0.0000001
        End If

        If (b = 0) And (k = 0) And (k1 = 0) Then
            MsgBox("favor de ingresar base o talud diferentes de cero")
        Else
            For L As Integer = 1 To 30
                E = (A_byk_trapecio(b, k, k1, Dy0) ^ 3) / T_byk_trapecio(b, k, k1, Dy0) - Kc
                G = (A_byk_trapecio(b, k, k1, Dy1) ^ 3) / T_byk_trapecio(b, k, k1, Dy1) - Kc
                If (E * G < 0) Then
                    Dy2 = (Dy0 + Dy1) / 2
                    H = (A_byk_trapecio(b, k, k1, Dy2) ^ 3) / T_byk_trapecio(b, k, k1, Dy2) - Kc
                    i = 1
                    Max = 1000
                    While ((Math.Abs(H) >= TOL) And (i < Max))
                        i = i + 1
                        If (G * H > 0) Then
                            Dy1 = Dy2
                        Else
                            Dy0 = Dy2
                        End If
                        Dy2 = (Dy0 + Dy1) / 2
                        G = (A_byk_trapecio(b, k, k1, Dy1) ^ 3) / T_byk_trapecio(b, k, k1, Dy1) - Kc
                        H = (A_byk_trapecio(b, k, k1, Dy2) ^ 3) / T_byk_trapecio(b, k, k1, Dy2) - Kc
                    End While
                    Exit For
                Else
                    Dy0 = Dy1
                    Dy1 = Dy1 * 2
                End If
            Next L
        End If
        ' Dy2 is still 0 if no sign change was found within 30 doublings.
        Trapecial_TC = Dy2
    End Function
End Module
