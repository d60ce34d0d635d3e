''' <summary>
''' Finds the alternate depth in a trapezoidal channel: the depth on the other side of the critical
''' depth that has the same specific energy as the given depth y. It gets the critical depth from
''' the TC_Trapecial routine, brackets the opposite side, then bisects on the specific-energy
''' difference.
''' </summary>
Module Y_alterno_Trapecial
    Function Y_a_Trapecial(ByVal b As Double, ByVal g As Double, ByVal y As Double, ByVal k As Double, ByVal k1 As Double, ByVal Q As Double, ByVal alpha As Double, ByVal theta As Double) As Double
        Dim InYm, LsYm As Double
        Dim Yer, Ysr, Ymr, Cont, Emr As Double
        Dim kc, IterMax As Double
        Dim Epsilon As Double = 1.0E-15
        'Se definen las variables'
        kc = ((alpha * Q ^ 2) / (g * Math.Cos(theta)))


        ' kc holds alpha·Q²/(g·cos theta), which the critical-depth routine uses.
        Dim yc As Double = TC_Trapecial.Trapecial_TC(b, k, k1, kc)

        ' A depth below critical is matched between yc and 1000, and one above critical between 0
        ' and yc; Epsilon keeps yc itself out of the bracket.
        If y < yc Then
            InYm = yc + Epsilon
            LsYm = 1000
        ElseIf y > yc Then
            InYm = 0
            LsYm = yc - Epsilon
        ElseIf y = yc Then
            ' Here the energy difference at the midpoint is zero, so the loop never runs and yc is
            ' returned.
            InYm = yc
            LsYm = yc
        End If

        Ymr = (InYm + LsYm) / 2
        Yer = Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, InYm), g, InYm, Q, alpha, theta) - Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta)
        Ysr = Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, LsYm), g, LsYm, Q, alpha, theta) - Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta)
        Emr = Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, Ymr), g, Ymr, Q, alpha, theta) - Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta)
        Cont = 1
        IterMax = 1000
        While ((Math.Abs(Emr) >= Epsilon) And (Cont < IterMax))
            Cont += 1
            ' Keeps the half whose ends give opposite signs of the energy difference.
            If (Ysr * Emr) > 0 Then
                LsYm = Ymr
            Else
                InYm = Ymr
            End If
            Ymr = (InYm + LsYm) / 2
            Ysr = Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, LsYm), g, LsYm, Q, alpha, theta) - Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta)
            Emr = Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, Ymr), g, Ymr, Q, alpha, theta) - Energia_especifica.Energia_Esp(Trapecio_A_byk.A_byk_trapecio(b, k, k1, y), g, y, Q, alpha, theta)
        End While
        ' After 1000 iterations the current midpoint is returned even if the difference is still
        ' above Epsilon.
        Return Ymr
    End Function
End Module
