' Integrates water depth along the length of a circular conduit of diameter D using fixed-step
' fourth-order Runge–Kutta on dy/dx = (S − Sf)/(1 − Fr²), with Manning friction and g = 9.81. Each
' stage takes area, perimeter and top width from the Circulo_* helpers and the Froude number from
' No_Froude.Froude. Every step is stored first. Afterwards a strided subset is written to FGV's
' DataGridView2, plotted through Graficar.Graf_perfil, and its depths are returned.
Option Strict Off
Imports System.Math

Module FGV_dx_circular_RK

    Function FGV_dx_Circular(Q As Double, S As Double, n As Double, D As Double, y1 As Double, Lf As Double, Li As Double, h As Double, hx As Double, yf As Double, theta As Double, alpha As Double, perf As String, dibujo As System.Drawing.Graphics, xce As Integer, yce As Integer) As Double()
        ' implementación del método Runge_kutta de 4to orden

        Dim A As Double
        Dim P As Double
        Dim T As Double
        Dim Fr As Double
        Dim j As Integer = 0
        Dim i1 As Integer = 0
        Dim Sf As Double
        Dim B As Double
        Dim r As Double
        Dim v As Double
        Dim y() As Double
        Dim x() As Double
        Dim x2() As Double
        Dim y2() As Double
        Dim y3() As Double
        Dim x3() As Double
        Dim y4() As Double
        Dim y5() As Double
        Dim c As Integer = 0
        Dim m As Double = 0
        Dim g As Double = 9.81
        Dim p1 As Double
        Dim p2 As Double
        Dim p3 As Double
        Dim p4 As Double

        FGV.DataGridView1.Rows.Add(Li, Math.Round(y1, 4))
        ' Lf is scaled by hx here because it fixes the step count checked at the end of each pass.
        Lf = Lf * hx

        Do Until c = 1
            A = Circulo_A_dy.A_Dy_circulo(D, y1)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (S - Sf) / (1 - Fr ^ 2)
            p1 = h * B

            Dim y1x As Double = y1 + p1 * 0.5
            A = Circulo_A_dy.A_Dy_circulo(D, y1x)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y1x)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y1x)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (S - Sf) / (1 - Fr ^ 2)
            p2 = h * B

            Dim y2x As Double = y1 + p2 * 0.5
            A = Circulo_A_dy.A_Dy_circulo(D, y2x)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y2x)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y2x)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (S - Sf) / (1 - Fr ^ 2)
            p3 = h * B

            Dim y3x As Double = y1 + p3
            A = Circulo_A_dy.A_Dy_circulo(D, y3x)
            P = Circulo_P_Dy.P_Dy_Circulo(D, y3x)
            T = Circulo_T_Dy.T_Dy_Circulo(D, y3x)
            r = A / P
            v = Q / A
            Fr = No_Froude.Froude(A, g, v, alpha, theta, T)
            Sf = (n * v / r ^ (2 / 3)) ^ 2

            B = (S - Sf) / (1 - Fr ^ 2)
            p4 = h * B

            ' For M2 every increment is made non-negative, and for M1 non-positive, so depth moves
            ' only one way whatever sign the slope expression takes.
            If perf = "M2" And p1 < 0 Then p1 = -p1
            If perf = "M2" And p2 < 0 Then p2 = -p2
            If perf = "M2" And p3 < 0 Then p3 = -p3
            If perf = "M2" And p4 < 0 Then p4 = -p4
            If perf = "M1" And p1 > 0 Then p1 = -p1
            If perf = "M1" And p2 > 0 Then p2 = -p2
            If perf = "M1" And p3 > 0 Then p3 = -p3
            If perf = "M1" And p4 > 0 Then p4 = -p4

            ReDim Preserve y(j)
            ReDim Preserve y2(j)
            ReDim Preserve x2(j)
            ReDim Preserve y3(j)

            y2(j) = y1
            y(j) = Li
            x2(j) = m
            ' This is the surface height relative to the starting bed, which falls by S per unit
            ' of distance m.
            y3(j) = y2(j) - m * S


            m = m + h

            ' The stop flag is set before the update, so the step computed on the final pass is
            ' never stored. With Lf = 100 and h = 0.5 the loop stores 201 points, unless depth
            ' comes within 0.0001 of yf or exceeds D first.
            If j = Math.Abs(Lf / h \ 1) Or Math.Abs(y1 - yf) < 0.0001 Or y1 > D Then c = 1
            y1 = y1 + (1 / 6 * (p1 + 2 * p2 + 2 * p3 + p4))
            Li = Li + h
            j = j + 1
        Loop

        ReDim Preserve y(j)
        ReDim Preserve y2(j)
        ReDim Preserve x2(j)
        ReDim Preserve y3(j)

        For i = 1 To j - 1
            ' Keeps every (j \ 100)-th point from index 1 onward. With j = 250 the stride is 2,
            ' giving 124 points; below j = 200 the stride is 1, so all points are kept.
            If i Mod Math.Max(j \ 100, 1) = 0 Then

                ReDim Preserve x(i1)
                ReDim Preserve y5(i1)
                ReDim Preserve x3(i1)
                ReDim Preserve y4(i1)

                y5(i1) = y2(i)
                x(i1) = y(i)
                x3(i1) = x2(i)
                y4(i1) = y3(i)

                FGV.DataGridView2.Rows.Add(Math.Round(x(i1), 4), Math.Round(y5(i1), 4))
                i1 = i1 + 1
            End If
        Next

        ReDim Preserve x(i1)
        ReDim Preserve y5(i1)

        ' Only the plotted arrays are trimmed to the i1 kept points; y5 keeps one extra zero
        ' element, and the caller receives it.
        ReDim Preserve x3(i1 - 1)
        ReDim Preserve y4(i1 - 1)

        Graficar.Graf_perfil(x3, y4, S, dibujo, xce, yce)

        Return y5
    End Function

End Module
