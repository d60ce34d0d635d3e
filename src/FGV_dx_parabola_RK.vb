' Integrates depth along a parabolic section in fixed distance steps h with fourth-order
' Runge-Kutta, using the same per-stage hydraulics as the horseshoe version but taking section
' values from the k-parameter helpers. Unlike that version, it applies no sign forcing to the
' increments and has no depth ceiling. It therefore stops only on the step count from Lf*hx or
' when depth comes within 1e-4 of yf. The points are thinned to about a hundred, listed in
' DataGridView3, plotted with Graficar.Graf_perfil, and the depths are returned.
Imports System.Math

Module FGV_dx_parabola_RK

    Public Function FGV_dx_parabola(ByVal Q As Double, ByVal S As Double, ByVal n As Double, ByVal k As Double, ByVal y1 As Double, ByVal Lf As Double, ByVal Li As Double, ByVal h As Double, ByVal hx As Double, ByVal yf As Double, ByVal theta As Double, ByVal alpha As Double, ByVal dibujo As System.Drawing.Graphics, ByVal xce As Integer, ByVal yce As Integer) As Double()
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
        ' The step limit is Abs(Lf*hx / h) as a whole number; for example, Lf = 50, hx = 1 and h =
        ' 0.25 end the loop once J reaches 200.
        Lf = Lf * hx
        While c = 0
            A1 = A_yk_parabola(y1, k) : P = P_yk_parabola(y1, k) : T1 = T_yk_parabola(y1, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            ' Same RK4 depth-per-distance form as the horseshoe case; the slope is infinite where
            ' Fr = 1.
            b = (S - Sf) / (1 - Fr ^ 2)
            k1 = h * b

            Dim y2 As Double = y1 + 0.5 * k1
            A1 = A_yk_parabola(y2, k) : P = P_yk_parabola(y2, k) : T1 = T_yk_parabola(y2, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k2 = h * b

            Dim y3 As Double = y1 + 0.5 * k2
            A1 = A_yk_parabola(y3, k) : P = P_yk_parabola(y3, k) : T1 = T_yk_parabola(y3, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k3 = h * b

            Dim y4 As Double = y1 + k3
            A1 = A_yk_parabola(y4, k) : P = P_yk_parabola(y4, k) : T1 = T_yk_parabola(y4, k)
            rh = A1 / P : v = Q / A1 : Fr = Froude(A1, g, v, alpha, theta, T1)
            Sf = (n * v / rh ^ (2 / 3)) ^ 2
            b = (S - Sf) / (1 - Fr ^ 2)
            k4 = h * b

            '------final de la constante K----------------

            ReDim Preserve m(J)
            ReDim Preserve x(J)
            ReDim Preserve y(J)
            ReDim Preserve cota(J)
            x(J) = y1
            m(J) = Li
            y(J) = X1
            ' Depth minus the bed drop: a depth of 0.8 after X1 = 4 with S = 0.002 gives 0.792.
            cota(J) = x(J) - X1 * S
            X1 = X1 + h

            ' Checked before the update, so the point at index J is the last one recorded, and one
            ' more step is still applied to y1 and Li.
            If J = Math.Abs(Lf / h \ 1) Or Math.Abs(y1 - yf) < 0.0001 Then c = 1

            y1 = y1 + 1 / 6 * (k1 + 2 * k2 + 2 * k3 + k4)
            Li = Li + h
            J = J + 1
        End While

        ReDim Preserve m(J)
        ReDim Preserve x(J)
        ReDim Preserve y(J)
        ReDim Preserve cota(J)

        For idx As Integer = 1 To J - 1

            ' Keeps every (J \ 100)-th index starting from 1. With J = 150 the stride is 1, so all
            ' 149 interior points are kept.
            If idx Mod Math.Max(1, J \ 100) = 0 Then
                ReDim Preserve Z(nn)
                ReDim Preserve Z0(nn)
                ReDim Preserve t(nn)
                ReDim Preserve ll(nn)
                Z0(nn) = x(idx)
                Z(nn) = m(idx)
                t(nn) = y(idx)
                ll(nn) = cota(idx)
                FGV.DataGridView3.Rows.Add(New Object() {Math.Round(Z(nn), 4), Math.Round(Z0(nn), 4)})
                nn = nn + 1
            End If

        Next
        ReDim Preserve Z(nn)
        ReDim Preserve Z0(nn)

        x(J) = y1
        m(J) = Li
        ' The return value is set here. t and ll already hold nn entries before the plot.
        FGV_dx_parabola = Z0

        ReDim Preserve t(nn - 1)
        ReDim Preserve ll(nn - 1)
        Graficar.Graf_perfil(t, ll, S, dibujo, xce, yce)

    End Function
End Module
