''' <summary>
''' Gives the residual of an energy balance for one step, from depth y to depth y + dy over a length
''' dx, where the discharge grows from Q1 by qx·dx. FEV_perfil varies dy until this residual is near
''' zero.
''' </summary>
Module FEV_Fdy
    ' FUNCION DE ENERGIA
    Function FEV_DF(ByVal b As Double, ByVal k As Double, ByVal y As Double, ByVal dy As Double,
                           ByVal dx As Double, ByVal qx As Double, ByVal Q1 As Double, ByVal n As Double, ByVal S As Double) As Double


        Dim gs, A1, A2, V1, P1, P2, ac1, R1, R2, Sf2, kh, kd, hf As Double
        gs = 9.81

        A1 = A_byk_trapecio(b, k, k, y)
        A2 = A_byk_trapecio(b, k, k, y + dy)
        P1 = P_byk_trapecio(b, k, k, y)
        P2 = P_byk_trapecio(b, k, k, y + dy)

        ac1 = (Q1 / 2) * (A1 + A2) / (A1 * A2) + (qx * dx) / (2 * A2)
        V1 = (Q1 * (A1 - A2) / (A1 * A2)) + qx * dx / A2
        kh = Q1 + (qx * dx / 2)
        ' R1 and R2 are n²Q²P^(4/3)/A^(10/3) at the two ends. Their mean, minus the bed slope S
        ' and times dx, gives the friction term of the residual.
        R1 = n ^ 2 * Q1 ^ 2 * P1 ^ (4 / 3) / A1 ^ (10 / 3)
        R2 = n ^ 2 * (Q1 + dx * qx) ^ 2 * P2 ^ (4 / 3) / (Math.Abs(A2)) ^ (10 / 3)
        Sf2 = (R1 + R2) / 2
        kd = Sf2 - S
        hf = dy + ac1 / gs * (V1 + ((ac1 * qx * dx) / kh)) + (kd * dx)
        Return hf

    End Function
End Module
