''' <summary>
''' Builds a depth profile along a channel from x = 0 to Lv, starting from a known depth Yo at Xo.
''' It marches downstream to Lv, then upstream from Xo to 0, taking the discharge at x as Qi + qx·x.
''' At each step a secant iteration solves FEV_DF for the change in depth. Downstream points go to
''' xa/ya/qa and upstream points to aa/dd/rr, each with the start at index 0. The two sets are then
''' merged into increasing x, written to FEV.DataGridView1, and the depths are returned.
''' Trapecial_TC_EV, in the second module, finds one depth by bracketing and then bisecting a slope
''' balance.
''' </summary>
Module FEV_trapecial

    Function FEV_perfil(ByVal b As Double, ByVal k As Double, ByVal Lv As Double, ByVal Xo As Double, ByVal Yo As Double,
                        ByVal qx As Double, ByVal Qi As Double, ByVal n As Double, ByVal S As Double) As Double()
        Dim dy, hf, hf2, dy2, hf3, dyn, Qm, Qm2, X2, Y2 As Double
        Dim dx, cx, gs, Lv2 As Double
        Dim i, j, k1, k2, k3, tx As Integer
        Dim xa(), ya(), qa(), aa(), dd(), rr() As Double
        gs = 9.81
        Lv2 = 75
        i = 0
        k1 = 0
        k2 = 0
        ' Later steps are Lv / 75 truncated, at least 1 m: Lv = 300 gives 4, Lv = 50 gives 1.
        cx = Math.Max(1, Int(Lv / Lv2))
        X2 = Xo
        Y2 = Yo

        If X2 <> Lv Then
            'primer tramo
            dx = 1
            ' The first step ends on the next whole x: Xo = 2.4 gives Int(3.4) − 2.4 = 0.6. A
            ' whole Xo keeps dx = 1 unless that step would pass Lv.
            If ((X2 + dx) <> (Int(X2 + dx))) Then
                dx = Math.Abs((Int(X2 + dx) - X2))
            Else
                If Xo + dx > Lv Then
                    dx = Lv - Xo
                End If
            End If

            ' These are the two secant starting guesses, 1% of the start depth and 3% of that: Yo
            ' = 2 gives 0.02 and 0.0006.
            dy = (Yo / 100)
            dy2 = 0.03 * dy

            ' Discharge grows linearly from Qi at x = 0: Qi = 2, qx = 0.01 and Xo = 50 give 2.5.
            Qm = Qi + (Xo * (qx))

            ReDim Preserve xa(k1)
            ReDim Preserve ya(k1)
            ReDim Preserve qa(k1)

            xa(k1) = Xo
            ya(k1) = Yo
            qa(k1) = Qm

            ' The loop ends only when Xo reaches Lv, and a step is taken only once the residual at
            ' the secant estimate is within 1e-5 of zero.
            Do While i = 0
                hf = FEV_DF(b, k, Yo, dy, dx, qx, Qm, n, S)

                hf2 = FEV_DF(b, k, Yo, dy2, dx, qx, Qm, n, S)

                ' This is a secant estimate from the two latest guesses: dy = 0.02 with hf = 0.004
                ' and dy2 = 0.0006 with hf2 = −0.001 give 0.0006 + 0.00388 = 0.00448.
                dyn = (dy2 - ((hf2 * (dy2 - dy)) / (hf2 - hf)))

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'prueba de la ecuacion de la energia

                hf3 = FEV_DF(b, k, Yo, dyn, dx, qx, Qm, n, S)

                ' On an accepted step, x, depth and discharge advance, and the next step is seeded
                ' with this change and with half of it.
                If Math.Abs(hf3) <= 0.00001 Then
                    Xo = Xo + dx
                    Yo = Yo + dyn
                    Qm = Qi + (Xo * (qx))
                    dy = dyn
                    dy2 = dy / 2
                    k1 = k1 + 1

                    ReDim Preserve xa(k1)
                    ReDim Preserve ya(k1)
                    ReDim Preserve qa(k1)
                    xa(k1) = Xo
                    ya(k1) = Yo
                    qa(k1) = Qm
                    dx = cx

                Else
                    ' On a rejected estimate, the older guess is dropped and the new estimate
                    ' becomes the second guess; x does not move.
                    dy = dy2
                    dy2 = dyn
                    hf = hf2
                    hf2 = hf3
                End If

                ' A retry keeps its dx; after an accepted step dx is cx, and the last step is
                ' shortened to land on Lv.
                If Xo + dx > Lv Then
                    dx = Lv - Xo
                End If
                If Xo >= Lv Then
                    i = 1
                End If
            Loop
        End If
        'segundo tramo
        i = 0
        ' The upstream stretch runs only for a start in (0, Lv], so a start at 0 records no
        ' upstream points.
        If X2 = Lv Or (X2 < Lv And X2 > 0) Then
            dx = -1
            ' The first upstream step ends on a whole x below the start: X2 = 2.4 gives dx = −(2.4
            ' − Fix(1.4)) = −1.4, which lands on 1, not on 2.
            If (X2 + dx) <> (Fix(X2 + dx)) Then
                dx = -(Math.Abs(Fix(X2 + dx) - X2))
            Else
                If X2 + dx < 0 Then
                    dx = -X2
                End If
            End If

            ' The guesses are negative here, as depths are found moving against x.
            dy = (-Y2 / 100)
            dy2 = 0.03 * dy
            Qm2 = Qi + (X2 * (qx))

            ReDim Preserve aa(k2)
            ReDim Preserve dd(k2)
            ReDim Preserve rr(k2)

            aa(k2) = X2
            dd(k2) = Y2
            rr(k2) = Qm2

            Do While i = 0
                hf = FEV_DF(b, k, Y2, dy, dx, qx, Qm2, n, S)
                hf2 = FEV_DF(b, k, Y2, dy2, dx, qx, Qm2, n, S)

                dyn = (dy2 - ((hf2 * (dy2 - dy)) / (hf2 - hf)))

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'prueba de la ecuacion de la energia

                hf3 = FEV_DF(b, k, Y2, dyn, dx, qx, Qm2, n, S)

                If Math.Abs(hf3) <= 0.00001 Then
                    X2 = X2 + dx
                    Y2 = Y2 + dyn
                    Qm2 = Qi + (X2 * (qx))
                    dy = dyn
                    dy2 = dy / 2
                    k2 = k2 + 1

                    ReDim Preserve aa(k2)
                    ReDim Preserve dd(k2)
                    ReDim Preserve rr(k2)

                    aa(k2) = X2
                    dd(k2) = Y2
                    rr(k2) = Qm2
                    ' Later upstream steps are −cx, and the check below shortens the last one so
                    ' that it lands on x = 0.
                    dx = -cx

                Else
                    dy = dy2
                    dy2 = dyn
                    hf = hf2
                    hf2 = hf3
                End If

                If X2 + dx < 0 Then
                    dx = -X2
                End If
                If X2 <= 0 Then
                    i = 1
                End If
            Loop
        End If

        ' The ReDim calls set each array to its final count; xa/ya/qa are created here even when
        ' the downstream stretch was skipped.
        ReDim Preserve aa(k2)
        ReDim Preserve dd(k2)
        ReDim Preserve rr(k2)

        ReDim Preserve xa(k1)
        ReDim Preserve ya(k1)
        ReDim Preserve qa(k1)
        ' With no upstream stretch the start is only in xa(0), ya(0), qa(0).
        If k2 = 0 Then
            aa(0) = xa(0)
            dd(0) = ya(0)
            rr(0) = qa(0)
        End If

        'Ordenamiento
        '''Descendente
        k3 = k2
        ' Appends downstream points after the start and the k3 upstream ones; xa(0), the start,
        ' is already aa(0).
        For j = 1 To k1

            k2 = k2 + 1
            ReDim Preserve aa(k2)
            ReDim Preserve dd(k2)
            ReDim Preserve rr(k2)

            aa(k2) = xa(j)
            dd(k2) = ya(j)
            rr(k2) = qa(j)

        Next

        ' xa/ya/qa now only buffer the first k3 + 1 entries of aa/dd/rr, so that the loop below
        ' can write them back reversed.
        ReDim Preserve xa(k3)
        ReDim Preserve ya(k3)
        ReDim Preserve qa(k3)

        '''Creciente
        For tx = 0 To k3
            xa(tx) = aa(tx)
            ya(tx) = dd(tx)
            qa(tx) = rr(tx)

        Next

        j = -1
        ' The start and the upstream points were stored with decreasing x; reversing puts indexes
        ' 0 to k3 in increasing x, the start last.
        For tx = k3 To 0 Step -1

            j = j + 1
            aa(j) = xa(tx)
            dd(j) = ya(tx)
            rr(j) = qa(tx)

        Next

        ' Rounding affects the grid only.
        For j = 0 To k2
            ' Only points at x ≥ 0 are added to the grid.
            If (aa(j)) >= 0 Then
                FEV.DataGridView1.Rows.Add(Math.Round(aa(j), 4), Math.Round(dd(j), 4), Math.Round(rr(j), 4))
            End If
        Next

        ' Returned depths are unrounded, in the same increasing-x order.
        Return dd

    End Function


End Module

Module Trapecial_TC_FEV
    ''' <summary>
    ''' Finds the depth at which So − g·A·n²/(T·R^(4/3)) − 2qx/√(g·A·T) is zero, with A, T and R =
    ''' A/P taken from the trapezoid helpers. The bracket starts between yb and ya = 5.
    ''' </summary>
    Function Trapecial_TC_EV(ByVal b As Double, ByVal k As Double, ByVal qx As Double, ByVal So As Double, ByVal n As Double) As Double

        Dim y1, y2, y3, c1, c2, c3, r1, r2, r3, A1, A2, A3, gs, m, yn, TOL, yb, ya, ix, N_Max As Double
        Dim Y As Integer
        TOL = 0.000000000001
        yb = TOL
        ya = 5
        gs = 9.81
        m = k
        ' With b = 0, the lower end of the bracket starts at 1e-7 instead of TOL.
        If b = 0 Then
            yb = 0.0000001
        End If
        ' Since m equals k, this test means b = 0 and k = 0; after the message, yn is returned
        ' unset, which is 0.
        If b = 0 And k = 0 And m = 0 Then
            MsgBox("favor de ingresar base o talud diferentes de cero")

        Else
            ' The loop makes at most 50 passes. When yb and ya give the same sign, the bracket
            ' moves up: yb takes ya and ya doubles (5, 10, 20…). If no sign change is ever found,
            ' yn stays 0.
            For Y = 1 To 50
                A1 = A_byk_trapecio(b, k, k, yb)
                c1 = T_byk_trapecio(b, k, m, yb)
                r1 = A1 / P_byk_trapecio(b, k, k, yb)

                A2 = A_byk_trapecio(b, k, k, ya)
                c2 = T_byk_trapecio(b, k, m, ya)
                r2 = A2 / P_byk_trapecio(b, k, k, ya)

                y1 = So - (gs * A1 * (n ^ 2)) / (c1 * (r1 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A1 * c1))
                y2 = So - (gs * A2 * (n ^ 2)) / (c2 * (r2 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A2 * c2))

                If y1 * y2 < 0 Then
                    yn = (yb + ya) / 2

                    A3 = A_byk_trapecio(b, k, k, yn)
                    c3 = T_byk_trapecio(b, k, m, yn)
                    r3 = A3 / P_byk_trapecio(b, k, k, yn)

                    A2 = A_byk_trapecio(b, k, k, ya)
                    c2 = T_byk_trapecio(b, k, m, ya)
                    r2 = A2 / P_byk_trapecio(b, k, k, ya)

                    y2 = So - (gs * A2 * (n ^ 2)) / (c2 * (r2 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A2 * c2))
                    y3 = So - (gs * A3 * (n ^ 2)) / (c3 * (r3 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A3 * c3))

                    ' The counter restarts on every pass that finds a sign change, including
                    ' passes after convergence, because the For loop keeps running on the narrowed
                    ' bracket.
                    ix = 1
                    N_Max = 1000
                    ' Bisection runs until |F| < TOL or 1000 halvings. When the midpoint has the
                    ' sign of the upper end, ya moves to it, otherwise yb does: from near 0 and 5,
                    ' the first midpoint 2.5 leads to 1.25 or 3.75.
                    Do While Math.Abs(y3) >= TOL And ix < N_Max
                        ix = ix + 1
                        If y2 * y3 > 0 Then
                            ya = yn
                        Else
                            yb = yn
                        End If

                        yn = (yb + ya) / 2

                        A3 = A_byk_trapecio(b, k, k, yn)
                        c3 = T_byk_trapecio(b, k, m, yn)
                        r3 = A3 / P_byk_trapecio(b, k, k, yn)

                        A2 = A_byk_trapecio(b, k, k, ya)
                        c2 = T_byk_trapecio(b, k, m, ya)
                        r2 = A2 / P_byk_trapecio(b, k, k, ya)

                        y2 = So - (gs * A2 * (n ^ 2)) / (c2 * (r2 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A2 * c2))
                        y3 = So - (gs * A3 * (n ^ 2)) / (c3 * (r3 ^ (4 / 3))) - (2 * qx) / (Math.Sqrt(gs * A3 * c3))
                    Loop

                Else
                    yb = ya
                    ya = 2 * ya

                End If
            Next
        End If

        Return yn
    End Function
End Module
