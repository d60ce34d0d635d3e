Imports System.Math

Module FGV_dy_parabola_Rk

    ''' <summary>
    ''' Steps depth by h and accumulates distance with RK4, using dx/dy = (1 - Fr^2)/(S - Sf) with no
    ''' Cos(theta) factor. Each step adds a row to DataGridView3, and the final point goes to
    ''' DataGridView1.
    ''' </summary>
    Public Function FGV_dy_parabola(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal k As Double, ByVal yf As Double, ByVal y1 As Double, ByVal Li As Double, ByVal h As Double, ByVal alpha As Double, ByVal theta As Double, ByVal dibujo As System.Drawing.Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
        Dim b, Fr As Double
        Dim c As Integer
        Dim m(), x(), y(), cota() As Double
        Dim g As Double = 9.81
        Dim J As Integer = 0
        c = 0
        Dim k1, k2, k3, k4, A1, P, T1, rh, Sf, v As Double
        Dim X1 As Double = 0
        'evalua k1...k4 para hallar la constante k
        Do While Abs(y1 - yf) > Abs(h) And Abs(y1 - yf) > 0.00001 'hallan el valor de k

            A1 = A_yk_parabola(y1, k) : P = P_yk_parabola(y1, k) : T1 = T_yk_parabola(y1, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) / (S - Sf)
            k1 = h * b

            ' Depth is the independent variable, so the midpoint depths are y1 + h/2 and do not
            ' depend on k1 or k2.
            Dim y2 As Double = y1 + 0.5 * h
            A1 = A_yk_parabola(y2, k) : P = P_yk_parabola(y2, k) : T1 = T_yk_parabola(y2, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) / (S - Sf)
            k2 = h * b

            Dim y3 As Double = y1 + 0.5 * h
            A1 = A_yk_parabola(y3, k) : P = P_yk_parabola(y3, k) : T1 = T_yk_parabola(y3, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) / (S - Sf)
            k3 = h * b

            Dim y4 As Double = y1 + h
            A1 = A_yk_parabola(y4, k) : P = P_yk_parabola(y4, k) : T1 = T_yk_parabola(y4, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) / (S - Sf)
            k4 = h * b

            '------final de la constante K----------------
            ReDim Preserve m(J)
            ReDim Preserve y(J)
            ReDim Preserve x(J)
            ReDim Preserve cota(J)
            y(J) = y1
            m(J) = Li
            x(J) = X1
            ' Depth above a datum that drops S per unit distance, for the plot.
            cota(J) = y(J) - X1 * S
            X1 = X1 + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)

            Li = Li + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            ' y4 equals y1 + h, so depth advances exactly one step.
            y1 = y4
            FGV.DataGridView3.Rows.Add(New Object() {Math.Round(m(J), 4), Math.Round(y(J), 4)})
            J = J + 1
        Loop

        ReDim Preserve m(J)
        ReDim Preserve y(J)
        y(J) = y1
        m(J) = Li
        FGV.DataGridView1.Rows.Add(New Object() {Math.Round(m(J), 4), Math.Round(y(J), 4)})
        ' Returns the depths including the final one. x and cota are trimmed to the J stepped
        ' points.
        FGV_dy_parabola = y

        ReDim Preserve x(J - 1)
        ReDim Preserve cota(J - 1)
        Graficar.Graf_perfil(x, cota, S, dibujo, xce, yce)

    End Function
End Module
