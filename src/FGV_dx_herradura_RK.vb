' Integrates a water-surface profile along a horseshoe section in fixed distance steps. Each depth
' change comes from fourth-order Runge-Kutta, using flow area, hydraulic radius, Froude number and
' friction slope. Each pass records the pre-step depth, station, running distance and depth minus
' bed drop. The loop stops on the step count, on reaching yf, or once depth exceeds D. The records
' are thinned to about a hundred points, listed in DataGridView4 and plotted by
' Graficar.Graf_perfil; the start point goes to DataGridView1 first.
Imports System.Math

Module FGV_dx_herradura_RK

    ''' <summary>
    ''' Steps distance by h and integrates depth with RK4 on dy/dx = (S - Sf)/(1 - Fr^2). It returns
    ''' the thinned depths.
    ''' </summary>
    Public Function FGV_dx_Herradura(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal D As Double, ByVal y1 As Double, ByVal Lf As Double, ByVal Li As Double, ByVal h As Double, ByVal hx As Double, ByVal yf As Double, ByVal theta As Double, ByVal alpha As Double, ByVal perf As String, ByVal dibujo As System.Drawing.Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
        Dim b, Fr As Double
        Dim c As Integer
        Dim t(), m(), x(), y(), Z(), Z0(), cota(), ll() As Double
        Dim g As Double = 9.81
        Dim J As Integer = 0
        Dim nn As Integer = 0
        c = 0
        Dim k1, k2, k3, k4, A1, P, T1, rh, Sf, v As Double
        Dim X1 As Double = 0
        'evalua k1...k4 para hallar la constante k
        FGV.DataGridView1.Rows.Add(New Object() {Li, Math.Round(y1, 4)})
        ' Lf is scaled by hx before it becomes the step limit. The limit is taken in absolute
        ' value, so a negative hx gives the same step count as a positive one.
        Lf = Lf * hx
        While c = 0
            A1 = A_Dy_herradura(D, y1) : P = P_Dy_herradura(D, y1) : T1 = T_Dy_herradura(D, y1)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k1 = h * b

            Dim y2 As Double = y1 + 0.5 * k1
            A1 = A_Dy_herradura(D, y2) : P = P_Dy_herradura(D, y2) : T1 = T_Dy_herradura(D, y2)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k2 = h * b

            Dim y3 As Double = y1 + 0.5 * k2
            A1 = A_Dy_herradura(D, y3) : P = P_Dy_herradura(D, y3) : T1 = T_Dy_herradura(D, y3)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k3 = h * b

            Dim y4 As Double = y1 + k3
            A1 = A_Dy_herradura(D, y4) : P = P_Dy_herradura(D, y4) : T1 = T_Dy_herradura(D, y4)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k4 = h * b

            ' For M2 every increment is forced non-negative and for M1 non-positive, so depth
            ' moves one way only; for example, k1 = -0.02 under M2 becomes 0.02.
            If perf = "M2" And k1 < 0 Then k1 = -1 * k1
            If perf = "M2" And k2 < 0 Then k2 = -1 * k2
            If perf = "M2" And k3 < 0 Then k3 = -1 * k3
            If perf = "M2" And k4 < 0 Then k4 = -1 * k4

            If perf = "M1" And k1 > 0 Then k1 = -1 * k1
            If perf = "M1" And k2 > 0 Then k2 = -1 * k2
            If perf = "M1" And k3 > 0 Then k3 = -1 * k3
            If perf = "M1" And k4 > 0 Then k4 = -1 * k4
            '------final de la constante K----------------

            ReDim Preserve m(J)
            ReDim Preserve x(J)
            ReDim Preserve y(J)
            ReDim Preserve cota(J)
            ' x holds depth, m holds the station Li and y holds the running distance X1, all for
            ' the state before this step's update.
            x(J) = y1
            m(J) = Li
            y(J) = X1
            ' Depth minus the bed drop X1*S: with depth 1.2, X1 = 10 and S = 0.001 this gives
            ' 1.19.
            cota(J) = x(J) - X1 * S
            X1 = X1 + h

            ' Tested before the update, so the step that triggers the stop is still applied to y1
            ' and Li.
            If J = Math.Abs(Lf / h \ 1) Or Math.Abs(y1 - yf) < 0.0001 Or y1 > D Then c = 1

            y1 = y1 + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            Li = Li + h
            J = J + 1
        End While

        ReDim Preserve m(J)
        ReDim Preserve x(J)
        ReDim Preserve y(J)
        ReDim Preserve cota(J)

        For idx As Integer = 1 To J - 1

            ' The stride is J \ 100 with a floor of 1. With J = 201 this keeps indices 2, 4, ...,
            ' 200, which is 100 points; index 0 is never kept.
            If idx Mod Math.Max(1, J \ 100) = 0 Then
                ReDim Preserve Z(nn)
                ReDim Preserve Z0(nn)
                ReDim Preserve t(nn)
                ReDim Preserve ll(nn)
                Z0(nn) = x(idx)
                Z(nn) = m(idx)
                t(nn) = y(idx)
                ll(nn) = cota(idx)
                FGV.DataGridView4.Rows.Add(New Object() {Math.Round(Z(nn), 4), Math.Round(Z0(nn), 4)})
                nn = nn + 1
            End If

        Next
        ReDim Preserve Z(nn)
        ReDim Preserve Z0(nn)

        x(J) = y1
        m(J) = Li
        ' Assigning the function name sets the return value, and execution continues on to the
        ' plot.
        FGV_dx_Herradura = Z0

        ReDim Preserve t(nn - 1)
        ReDim Preserve ll(nn - 1)
        Graficar.Graf_perfil(t, ll, S, dibujo, xce, yce)

    End Function
End Module
