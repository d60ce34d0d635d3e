''' <summary>
''' Traces a gradually varied flow profile in a trapezoidal channel by stepping depth in fixed
''' increments h and integrating channel length with fourth-order Runge-Kutta on dx/dy. Each
''' evaluation takes area, wetted perimeter and top width from the Trapecio helpers, the Froude
''' number from No_Froude and a Manning friction slope. Stations and depths are written to
''' FGV.DataGridView1, the depths are returned, and distance-elevation pairs are drawn by
''' Graficar.Graf_perfil.
''' </summary>
Module FGV_dy_trapecial_Rk
    Public Function FGV_dy_Trapecial(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal b As Double, ByVal k As Double, ByVal yf As Double, ByVal y1 As Double, ByVal Li As Double, ByVal h As Double, ByVal alpha As Double, ByVal theta As Double, ByVal dibujo As Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
        Dim B1 As Double
        Dim acc As Integer
        Dim g = 9.81 'm/s2
        Dim contador As Integer = 0
        acc = 0
        Dim k1 As Double
        Dim k2 As Double
        Dim k3 As Double
        Dim k4 As Double
        Dim yk2 As Double
        Dim yk3 As Double
        Dim yk4 As Double
        Dim A_byk As Double
        Dim P As Double
        Dim v As Double
        Dim T As Double
        Dim Rh As Double
        Dim Fr As Double
        Dim Sf As Double
        Dim yy2() As Double
        Dim xx() As Double
        Dim EE2() As Double
        Dim EE() As Double
        Dim ytotal As Double = 0
        ' Stops once the remaining gap to yf is within one step or below 1e-5, so the last depth
        ' can stop short of yf by up to |h|; the sign of h decides whether depth rises or falls.
        While Math.Abs(y1 - yf) > Math.Abs(h) And Math.Abs(y1 - yf) > 10 ^ (-5)
            'Calculo de k1
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, y1)
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, y1)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, y1)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            ' dx/dy; e.g. Fr = 0.5 and S - Sf = 0.001 give 0.75/0.001 = 750, so h = 0.01 makes k1
            ' = 7.5 of length; as Sf approaches S the Double division grows without bound or
            ' becomes Infinity.
            B1 = (1 - Fr ^ 2) / (S - Sf)
            k1 = h * B1
            'calculo de k2
            yk2 = y1 + 0.5 * h
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk2)
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk2)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk2)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            B1 = (1 - Fr ^ 2) / (S - Sf)
            k2 = h * B1
            'calculo de k3
            yk3 = y1 + 0.5 * h
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk3)
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk3)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk3)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            B1 = (1 - Fr ^ 2) / (S - Sf)
            k3 = h * B1
            'calculo de k4
            yk4 = y1 + h
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk4)
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk4)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk4)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            B1 = (1 - Fr ^ 2) / (S - Sf)
            k4 = h * B1

            'se redimensiona
            ReDim Preserve xx(contador), EE(contador), EE2(contador), yy2(contador) ' se redimensionan
            'ponemos valor a las variables
            EE(contador) = (y1)
            xx(contador) = (Li)
            EE2(contador) = (ytotal)
            ' Plot elevation uses the distance covered before this step's length is added.
            yy2(contador) = (EE(contador)) - ytotal * S
            ytotal = ytotal + (1 / 6) * (k1 + 2 * k2 + 2 * k3 + k4)
            'para la longitud del canal
            Li = Li + (1 / 6) * (k1 + 2 * k2 + 2 * k3 + k4)
            ' Depth advances by exactly h, the depth at which k4 was evaluated.
            y1 = yk4
            FGV.DataGridView1.Rows.Add(Math.Round(xx(contador), 4), Math.Round(EE(contador), 4))
            contador = contador + 1
        End While

        'valor final de y para longitud
        ReDim Preserve xx(contador), EE(contador)
        ' This final point reaches the returned array and grid only; EE2 and yy2 are trimmed so
        ' the plot omits it.
        EE(contador) = (y1)
        xx(contador) = (Li)
        FGV.DataGridView1.Rows.Add(Math.Round(xx(contador), 4), Math.Round(EE(contador), 4))

        ' si fuera menor presentación con la cota targeta
        FGV_dy_Trapecial = EE
        ReDim Preserve EE2(contador - 1), yy2(contador - 1)
        Graficar.Graf_perfil(EE2, yy2, S, dibujo, xce, yce)

    End Function
End Module
