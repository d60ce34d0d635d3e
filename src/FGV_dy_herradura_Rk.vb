' Integrates distance over fixed depth steps for a horseshoe section, the inverse of the
' distance-stepped routine. Each step evaluates dx/dy once at the current depth, twice at the half
' step and once at the full step. Station Li and running distance X1 advance by the weighted
' increment, while depth advances by exactly h. The per-step depth, station, distance and
' depth-minus-drop values feed the returned depth array and the profile plot.
Imports System.Math

Module FGV_dy_herradura_Rk

    ''' <summary>
    ''' Steps depth by h and integrates distance with RK4, using dx/dy = (1 - Fr^2)cos(theta)/(S -
    ''' Sf). It stops within h of yf, within 1e-5 of yf, or before a step passes D. Each step adds a row
    ''' to DataGridView4, and the final point goes to DataGridView1.
    ''' </summary>
    Public Function FGV_dy_Herradura(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal D As Double, ByVal yf As Double, ByVal y1 As Double, ByVal Li As Double, ByVal h As Double, ByVal alpha As Double, ByVal theta As Double, ByVal perf As String, ByVal dibujo As System.Drawing.Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
        Dim b As Double
        Dim C As Integer
        Dim m(), x(), y(), cota() As Double
        Dim Fr As Double
        Dim g As Double = 9.81
        Dim J As Integer = 0
        C = 0
        Dim k1, k2, k3, k4, A1, P, T1, rh, Sf, v As Double
        Dim X1 As Double = 0
        ' Depth may step downward with a negative h: with y1 = 1.5, yf = 1.0 and h = -0.01, the
        ' loop runs until depth is within 0.01 of 1.0.
        While (Math.Abs(y1 - yf) > Abs(h) And Math.Abs(y1 - yf) > 0.00001 And y1 + h <= D)
            A1 = A_Dy_herradura(D, y1) : P = P_Dy_herradura(D, y1) : T1 = T_Dy_herradura(D, y1)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            ' Manning friction slope (n v / R^(2/3))^2.
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) * Cos(theta) / (S - Sf)
            k1 = h * b

            ' y2 and y3 are the same depth, and the slope depends only on depth, so k2 equals k3.
            ' The update therefore reduces to Simpson's rule, h/6 (f(y1) + 4 f(y1 + h/2) + f(y1 +
            ' h)).
            Dim y2 As Double = y1 + 0.5 * h
            A1 = A_Dy_herradura(D, y2) : P = P_Dy_herradura(D, y2) : T1 = T_Dy_herradura(D, y2)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) * Cos(theta) / (S - Sf)
            k2 = h * b

            Dim y3 As Double = y1 + 0.5 * h
            A1 = A_Dy_herradura(D, y3) : P = P_Dy_herradura(D, y3) : T1 = T_Dy_herradura(D, y3)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) * Cos(theta) / (S - Sf)
            k3 = h * b

            Dim y4 As Double = y1 + h
            A1 = A_Dy_herradura(D, y4) : P = P_Dy_herradura(D, y4) : T1 = T_Dy_herradura(D, y4)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (1 - Fr ^ 2) * Cos(theta) / (S - Sf)
            k4 = h * b

            ' S2 forces distance increments non-negative, while M1 and M2 force them non-positive.
            ' Station thus moves in one direction whatever the sign of S - Sf.
            If perf = "S2" And k1 < 0 Then k1 = -1 * k1
            If perf = "S2" And k2 < 0 Then k2 = -1 * k2
            If perf = "S2" And k3 < 0 Then k3 = -1 * k3
            If perf = "S2" And k4 < 0 Then k4 = -1 * k4

            If (perf = "M2" Or perf = "M1") And k1 > 0 Then k1 = -1 * k1
            If (perf = "M2" Or perf = "M1") And k2 > 0 Then k2 = -1 * k2
            If (perf = "M2" Or perf = "M1") And k3 > 0 Then k3 = -1 * k3
            If (perf = "M2" Or perf = "M1") And k4 > 0 Then k4 = -1 * k4

            ReDim Preserve m(J)
            ReDim Preserve x(J)
            ReDim Preserve y(J)
            ReDim Preserve cota(J)
            x(J) = y1
            m(J) = Li
            y(J) = X1
            cota(J) = x(J) - X1 * S
            X1 = X1 + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            Li = Li + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            ' Depth moves by exactly h; only distance is integrated.
            y1 = y4
            FGV.DataGridView4.Rows.Add(New Object() {Math.Round(m(J), 4), Math.Round(x(J), 4)})
            J = J + 1
        End While
        ReDim Preserve m(J)
        ReDim Preserve x(J)
        x(J) = y1
        m(J) = Li
        FGV.DataGridView1.Rows.Add(New Object() {Math.Round(m(J), 4), Math.Round(x(J), 4)})
        ' The returned array holds J + 1 depths, the last being the end depth; with J = 0 it holds
        ' only the start depth.
        FGV_dy_Herradura = x
        ' y and cota hold no final point, so they are trimmed to the J stepped points.
        ReDim Preserve y(J - 1)
        ReDim Preserve cota(J - 1)
        Graficar.Graf_perfil(y, cota, S, dibujo, xce, yce)
    End Function

End Module
