''' <summary>
''' Finds by bisection the depth at which A^(5/3)/P^(2/3) equals Kn, using A_byk_trapecio and
''' P_byk_trapecio with base b and side values k and k1. The bracket starts at 0 to 100 and, while
''' its ends share a sign, shifts up with a doubled top for up to 30 passes. Once the ends differ,
''' up to 999 halvings run. Dy2 is returned, and it stays 0 if no bracket is found or if all three
''' shape inputs are zero.
''' </summary>
Module TN_Trapecial
    Public Function Trapecial_TN(ByVal b As Double, ByVal k As Double, ByVal k1 As Double, ByVal Kn As Double) As Double
        Dim Dy0, Dy1, Dy2, E, G, H, i, Area0, Area1, area2, perim0, perim1, perim2, Max, Iteracio As Double
        Const TOL As Double = 0.0000000000001
        Dy0 = 0
        Dy1 = 100

        ' With no base width, the lower end is raised to 1e-7 so the bottom of the bracket is not
        ' evaluated at exactly zero depth.
        If b = 0 Then
            Dy0 = 0.0000001
        End If

        If (b = 0) And (k = 0) And (k1 = 0) Then
            MsgBox("favor de ingresar base o talud diferentes de cero")
        Else

            For L As Integer = 1 To 30
                Area0 = A_byk_trapecio(b, k, k1, Dy0)
                Area1 = A_byk_trapecio(b, k, k1, Dy1)
                perim0 = P_byk_trapecio(b, k, k1, Dy0)
                perim1 = P_byk_trapecio(b, k, k1, Dy1)
                E = ((Area0 ^ (5 / 3)) / (perim0 ^ (2 / 3))) - Kn
                G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn

                If (E * G < 0) Then
                    Dy2 = (Dy0 + Dy1) / 2
                    Area1 = A_byk_trapecio(b, k, k1, Dy1)
                    area2 = A_byk_trapecio(b, k, k1, Dy2)
                    perim1 = P_byk_trapecio(b, k, k1, Dy1)
                    perim2 = P_byk_trapecio(b, k, k1, Dy2)
                    G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                    H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
                    i = 1
                    Max = 1000
                    While ((Math.Abs(H) >= TOL) And (i < Max))
                        i = i + 1
                        ' When G and H share a sign, the crossing lies between Dy0 and Dy2, so the
                        ' top moves down; otherwise the bottom moves up.
                        If (G * H > 0) Then
                            Dy1 = Dy2
                        Else
                            Dy0 = Dy2
                        End If
                        Dy2 = (Dy0 + Dy1) / 2
                        Area1 = A_byk_trapecio(b, k, k1, Dy1)
                        area2 = A_byk_trapecio(b, k, k1, Dy2)
                        perim1 = P_byk_trapecio(b, k, k1, Dy1)
                        perim2 = P_byk_trapecio(b, k, k1, Dy2)
                        G = ((Area1 ^ (5 / 3)) / (perim1 ^ (2 / 3))) - Kn
                        H = ((area2 ^ (5 / 3)) / (perim2 ^ (2 / 3))) - Kn
                    End While
                Else
                    Dy0 = Dy1
                    Dy1 = Dy1 * 2
                End If
            Next L
        End If
        Trapecial_TN = Dy2
    End Function
End Module
