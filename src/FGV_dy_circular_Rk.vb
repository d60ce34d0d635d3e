''' <summary>
''' Computes how far along a circular conduit the depth moves from y1 toward yf. Depth is stepped by
''' a fixed h, and dx/dy = (1 − Fr²)/(S − Sf) is integrated with Runge–Kutta weights. Section
''' properties and Manning friction are evaluated as in the distance-stepping routine. Each row goes
''' to FGV's DataGridView2 and the end point to DataGridView1, and the profile is plotted before the
''' depths are returned.
''' </summary>
Module FGV_dy_circular_Rk

    Function FGV_dy_Circular(Q As Double, S As Double, n As Double, D As Double, yf As Double, y1 As Double, Li As Double, h As Double, alpha As Double, theta As Double, perf As String, dibujo As System.Drawing.Graphics, xce As Integer, yce As Integer) As Double()
        ' implementación del método Runge_kutta de 4to orden

        Dim A As Double
        Dim P As Double
        Dim T As Double
        Dim Fr As Double
        Dim j As Integer = 0
        Dim Sf As Double
        Dim B As Double
        Dim r As Double
        Dim v As Double
        Dim y() As Double
        Dim x2() As Double
        Dim y2() As Double
        Dim x3() As Double
        Dim c As Integer = 0
        Dim m As Double = 0
        Dim g As Double = 9.81
        Dim p1 As Double
        Dim p2 As Double
        Dim p3 As Double
        Dim p4 As Double

        ' Stops once the remaining gap is within one step, before a step passes the diameter D,
        ' or after 100 steps.
        Do While Math.Abs(y1 - yf) > Math.Abs(h) And Math.Abs(y1 - yf) > 0.000001 And y1 + h <= D And j < 100
            A = Circulo_A_dy.A_Dy_circulo(D, y1)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (1 - Fr ^ 2) / (S - Sf)
            p1 = h * B

            ' The slope depends only on depth, so the second and third stages use the same depth
            ' and p2 equals p3. The weighted sum therefore reduces to Simpson's rule over the
            ' step.
            Dim y1x As Double = y1 + 1 / 2 * h
            A = Circulo_A_dy.A_Dy_circulo(D, y1x)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1x)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1x)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (1 - Fr ^ 2) / (S - Sf)
            p2 = h * B

            Dim y1x2 As Double = y1 + 1 / 2 * h
            A = Circulo_A_dy.A_Dy_circulo(D, y1x2)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1x2)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1x2)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2


            B = (1 - Fr ^ 2) / (S - Sf)
            p3 = h * B

            Dim y1x3 As Double = y1 + h
            A = Circulo_A_dy.A_Dy_circulo(D, y1x3)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1x3)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1x3)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (1 - Fr ^ 2) / (S - Sf)
            p4 = h * B

            ' For M1 and M2 each distance increment is forced non-positive, so distance m and
            ' station Li decrease while depth rises by h.
            If (perf = "M2" Or perf = "M1") And p1 > 0 Then p1 = -p1
            If (perf = "M2" Or perf = "M1") And p2 > 0 Then p2 = -p2
            If (perf = "M2" Or perf = "M1") And p3 > 0 Then p3 = -p3
            If (perf = "M2" Or perf = "M1") And p4 > 0 Then p4 = -p4

            ReDim Preserve y(j)
            ReDim Preserve y2(j)
            ReDim Preserve x2(j)
            ReDim Preserve x3(j)

            y2(j) = y1
            y(j) = Li
            x2(j) = m
            x3(j) = y2(j) - m * S

            m = m + 1 / 6 * (p1 + 2 * p2 + 2 * p3 + p4)
            Li = Li + 1 / 6 * (p1 + 2 * p2 + 2 * p3 + p4)
            ' With y1 = 0.5, yf = 0.82, h = 0.1 and D of at least 0.8, the loop stores 0.5, 0.6
            ' and 0.7; after the third step the remaining gap of 0.02 ends it.
            y1 = y1 + h

            FGV.DataGridView2.Rows.Add(Math.Round(y(j), 4), Math.Round(y2(j), 4))
            j = j + 1
        Loop

        ReDim Preserve y(j)
        ReDim Preserve y2(j)
        ' The depth after the last step is appended without an integration pass, so y2 returns j +
        ' 1 depths ending there.
        y2(j) = y1
        y(j) = Li
        FGV.DataGridView1.Rows.Add(Math.Round(y(j), 4), Math.Round(y2(j), 4))

        ' Only the j stepped points are drawn; the appended end point appears in the grid and the
        ' return value only.
        ReDim Preserve x2(j - 1)
        ReDim Preserve x3(j - 1)

        Graficar.Graf_perfil(x2, x3, S, dibujo, xce, yce)


        Return y2

    End Function

End Module
