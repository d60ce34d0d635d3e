Imports System.Math
Module FGV_dx_trapecial_RK
    ''' <summary>
    ''' Steps depth along the channel with classical fourth-order Runge-Kutta, h being the distance
    ''' step. Lf is scaled by hx before it sets the step count. Returns only the thinned depths that
    ''' are plotted.
    ''' </summary>
    Public Function FGV_dx_Trapecial(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal b As Double, ByVal k As Double, ByVal y1 As Double, ByVal Lf As Double, ByVal Li As Double, ByVal h As Double, ByVal hx As Double, ByVal yf As Double, ByVal theta As Double, ByVal alpha As Double, ByVal dibujo As Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
        Dim B1 As Double
        Dim acc As Integer
        Dim g = 9.81 'm/s2
        Dim contador As Integer = 0
        Dim contador2 As Integer = 0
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
        Dim yy As Double() ' son las calculadas
        Dim yy2 As Double() ' las que grafica
        Dim xx As Double()
        Dim xx2 As Double()
        Dim EE As Double()
        Dim EE2 As Double()
        Dim EE_g As Double()
        Dim EE2_g As Double()
        Dim val_delta_x As Double = 0
        ' Condición inicial
        acc = 0
        ' The start row is written here, so the later loop over stored points begins at index 1.
        FGV.DataGridView1.Rows.Add(Li, Round(y1, 4)) 'se guarda el valor inicial
        'Cálculo para Q,S,Y1,n constante
        Lf = Lf * hx
        'iniciamos el recorrido en el canal
        While acc = 0
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, y1)
            'velocidad
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, y1)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, y1)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            ' Manning friction slope (n v / Rh^(2/3))^2; n = 0.015, v = 1, Rh = 1 gives 0.000225.
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            'el delta para x
            B1 = (S - Sf) / (1 - Fr ^ 2)
            ' Near critical depth 1 - Fr^2 tends to zero, and the Double division yields a huge
            ' value, Infinity or NaN instead of an error.
            k1 = h * B1
            yk2 = y1 + 0.5 * k1
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk2)
            'velocidad
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk2)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk2)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            'el delta para x
            B1 = (S - Sf) / (1 - Fr ^ 2)
            k2 = h * B1
            yk3 = y1 + 0.5 * k2
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk3)
            'velocidad
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk3)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk3)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            'el delta para x
            B1 = (S - Sf) / (1 - Fr ^ 2)
            k3 = h * B1
            yk4 = y1 + k3
            A_byk = Trapecio_A_byk.A_byk_trapecio(b, k, k, yk4)
            'velocidad
            P = Trapecio_P_byk.P_byk_trapecio(b, k, k, yk4)
            T = Trapecio_T_byk.T_byk_trapecio(b, k, k, yk4)
            Rh = A_byk / P
            v = Q / A_byk
            Fr = No_Froude.Froude(A_byk, g, v, alpha, theta, T)
            Sf = (n * v / Rh ^ 0.6666666666666666) ^ 2
            'el delta para x
            B1 = (S - Sf) / (1 - Fr ^ 2)
            k4 = h * B1
            ReDim Preserve xx(contador), yy(contador), EE2(contador), EE(contador) ' se redimensionan
            'ponemos valor a las variables
            yy(contador) = (y1) 'y principal
            xx(contador) = (Li)
            EE2(contador) = (val_delta_x)
            ' Water surface relative to the start bed level; y = 1.2 at 100 m on S = 0.001 gives
            ' 1.1.
            EE(contador) = (yy(contador) - val_delta_x * S)

            'para la cota del fondo
            val_delta_x = val_delta_x + (h)

            ' para indicaciones nuevas
            If contador = Abs(Lf / h \ 1) Or Abs(y1 - yf) < 0.0001 Then acc = 1
            ' The stop flag is set before this update, so one more step runs and its result is
            ' never stored.
            y1 = y1 + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            Li = (Li) + h
            contador = (contador) + 1
        End While
        ' se redimensionan los vectores una vez
        ReDim Preserve xx(contador), yy(contador), EE2(contador), EE(contador)

        ' si fuera menor presentación con la cota targeta
        For i = 1 To contador - 1
            ' Keeps about 100 points: 450 steps plot every fourth. Max stops a zero divisor below
            ' 100 steps.
            If i Mod Max(contador \ 100, 1) = 0 Then
                ReDim Preserve xx2(contador2), yy2(contador2), EE2_g(contador2), EE_g(contador2)
                ' se rellena los puntos a graficar
                yy2(contador2) = yy(i)
                xx2(contador2) = xx(i)
                EE2_g(contador2) = EE2(i)
                EE_g(contador2) = EE(i)
                ' fin de rellenar
                FGV.DataGridView1.Rows.Add(Math.Round(xx2(contador2), 4), Math.Round(yy2(contador2), 4))
                contador2 = contador2 + 1
            End If
        Next
        ReDim Preserve xx2(contador2 - 1), yy2(contador2 - 1)
        ReDim Preserve EE2_g(contador2 - 1), EE_g(contador2 - 1)
        Graficar.Graf_perfil(EE2_g, EE_g, S, dibujo, xce, yce)
        Return yy2
    End Function
End Module
