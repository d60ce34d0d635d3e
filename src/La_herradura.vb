''' <summary>
''' Computes properties of a cross-section made of three depth bands of circular arcs, given a
''' diameter D and a depth y: area, arc-length perimeter, their ratio and top width. Each of these
''' returns 0 once y exceeds D. The band edges are the fixed fraction ts of D and D/2, and every
''' formula writes arcsin(x) as Atan(x/Sqrt(1-x²)), so those arguments must stay within [-1, 1]. The
''' inverse functions find D or y for a target value by calling the forward ones repeatedly, either
''' by plain bisection over a fixed interval or, for perimeter and ratio, by scanning D upward in
''' steps of 0.01 and bisecting each sign change met. A separate bisection finds the depth in a
''' circle of diameter D with a given area-to-perimeter ratio.
''' </summary>
Module herradura_A_Dy
    ''' <summary>
    ''' Area below depth y, summed band by band: p1 covers the bottom up to min(y, ts), p2 the band
    ''' from ts up to min(y, D/2), and p3 the part above D/2. Bands above y stay 0.
    ''' </summary>
    Public Function A_Dy_herradura(ByVal D As Double, ByVal y As Double) As Double
        Dim p1, p2, p3, ts, ys, ps, x1, x2, x3 As Double
        If y > D Then
            A_Dy_herradura = 0
        Else
            ' Lower band edge, the same fraction of D as in P_Dy_herradura, R_Dy_herradura and
            ' T_Dy_herradura, so the bands line up across all four functions.
            ts = 0.08856217 * D
            If y <= ts Then
                ys = y
                x1 = (ys - D) / D
                ' At y = 0, x1 = -1 and the square root is 0, so the Double division gives
                ' -Infinity and Atan returns -π/2. After the next line p1 then comes out about 0
                ' instead of raising an error.
                p1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                p1 = p1 + ((Math.PI * (D ^ 2)) / 2)
                p2 = 0
                p3 = 0
            ElseIf y > ts And y <= (1 / 2) * D Then
                ' Middle band: the bottom band is taken whole (ys = ts), and p2 adds the strip
                ' from ts up to y. p2 is one antiderivative evaluated at ps minus the same at ys,
                ' so it is 0 when y = ts and the area stays continuous at that edge.
                ys = ts
                ps = y
                x1 = (ys - D) / D
                p1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                p1 = p1 + ((Math.PI * (D ^ 2)) / 2)
                x1 = ((8 * ps) - (4 * D)) / (8 * D)
                x2 = ((8 * ys) - (4 * D)) / (8 * D)
                p2 = (((2 * ps) - D) / 4) * (((3 * (D ^ 2) + (4 * D * ps) - (4 * (ps ^ 2))) ^ 0.5)) + (D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1))
                p2 = p2 - (((2 * ys) - D) / 4) * (((3 * (D ^ 2) + (4 * D * ys) - (4 * (ys ^ 2))) ^ 0.5)) - (D ^ 2) * Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1)) - (D * (ps - ys))
                p3 = 0
            Else
                ' Upper band: both lower bands are taken whole, and p3 adds the part above D/2.
                ys = ts
                ps = (1 / 2) * D
                x1 = (ys - D) / D
                p1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                p1 = p1 + ((Math.PI * (D ^ 2)) / 2)
                x1 = ((8 * ps) - (4 * D)) / (8 * D)
                x2 = ((8 * ys) - (4 * D)) / (8 * D)
                p2 = (((2 * ps) - D) / 4) * ((3 * (D ^ 2) + (4 * D * ps) - (4 * (ps ^ 2))) ^ 0.5) + (D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1))
                p2 = p2 - (((2 * ys) - D) / 4) * ((3 * (D ^ 2) + (4 * D * ys) - (4 * (ys ^ 2))) ^ 0.5) - ((D ^ 2) * Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1))) - (D * (ps - ys))
                x3 = ((2 * y) - D) / D
                ' p3 is 0 at y = D/2 (x3 = 0) and reaches πD²/8 at y = D (x3 = 1, arcsin = π/2).
                ' At y = D/2 this branch therefore matches the middle branch with ps = D/2.
                p3 = (((2 * y) - D) / 2) * ((D * y - (y ^ 2)) ^ 0.5) + ((D ^ 2) / 4) * (Math.Atan(x3 / Math.Sqrt(-x3 * x3 + 1)))
            End If
            A_Dy_herradura = p1 + p2 + p3
        End If
    End Function
End Module
Module herradura_D_Ay
    ''' <summary>
    ''' Finds the diameter whose area at depth y equals A, by bisection on [1e-13, 100]; returns 0
    ''' for y &lt;= 0. Because A_Dy_herradura returns 0 when D &lt; y, diameters below y give a
    ''' residual of -A, so the bracket only holds if the target is reached at some D no larger than
    ''' 100.
    ''' </summary>
    Public Function D_Ay_herradura(ByVal A As Double, ByVal y As Double) As Double
        Dim f1, f2, D1, D2, dif1 As Double
        Dim cont1, cont2 As Integer
        cont1 = 1
        cont2 = 1000
        dif1 = 0.0000000000001
        If y <= 0 Then
            D_Ay_herradura = 0
        Else
            D1 = dif1
            D2 = 100
            D_Ay_herradura = (D1 + D2) / 2
            ' f1 is the residual at the upper end D2, and the sign test below compares it with the
            ' midpoint residual f2.
            f1 = A_Dy_herradura(D2, y)
            f1 = f1 - A
            f2 = A_Dy_herradura(D_Ay_herradura, y)
            f2 = f2 - A
            ' Stops when the area is within 1e-13 of A or after 999 halvings (cont1 runs from 2 to
            ' 1000). When the cap is hit, the last midpoint is returned as it stands.
            Do While (Math.Abs(f2) >= dif1) And (cont1 < cont2)
                cont1 = cont1 + 1
                ' If the midpoint has the same sign as the upper end, the root lies below the
                ' midpoint, so the upper end moves down; otherwise the lower end moves up.
                If f1 * f2 > 0 Then
                    D2 = D_Ay_herradura
                Else
                    D1 = D_Ay_herradura
                End If
                D_Ay_herradura = (D1 + D2) / 2
                ' f1 is recomputed because D2 may have just moved.
                f1 = A_Dy_herradura(D2, y)
                f1 = f1 - A
                f2 = A_Dy_herradura(D_Ay_herradura, y)
                f2 = f2 - A
            Loop
        End If
    End Function
End Module
Module herradura_D_Py
    ''' <summary>
    ''' The parameters and result have no type, so they are Object and the arithmetic goes through
    ''' late binding. Finds the first D above y whose perimeter at depth y equals P, by scanning
    ''' upward and bisecting the first sign change. Returns 0 when y &lt;= 0 or when the scan finds
    ''' no crossing.
    ''' </summary>
    Public Function D_Py_herradura(ByVal P, ByVal y)
        Dim j
        Dim dif, f1, f2, ri, rin, rs, ps, Dm, D_croquis As Double
        Dim cont1, cont2 As Integer
        Const dif1 As Double = 0.0000000000001  'precision
        Dim i As Double
        cont1 = 1
        cont2 = 100
        dif = 1 / 100
        ' The scan starts just above y because the forward functions return 0 for D < y.
        ri = y + 0.000001
        ps = ri
        i = 1
        If y <= 0 Then
            Dm = -2
        Else
            ' The step count is 5000·y, so with dif = 0.01 the scan covers D up to about y + 50y.
            ' For y = 2 that is 10000 steps, reaching D ≈ 102.
            For j = 1 To (y * 50) / dif Step 1
                ps = ps + dif
                ' ri stays fixed until a crossing is found, so the bracket [ri, ps] widens at each
                ' step instead of sliding.
                f1 = P_Dy_herradura(ri, y) - P
                f2 = P_Dy_herradura(ps, y) - P
                ' Only a strict sign change counts as a bracket; an exact zero at either end does
                ' not start refinement.
                If f1 * f2 < 0 Then
                    rin = ri
                    rs = ps

                    Dm = (rin + rs) / 2
                    f1 = P_Dy_herradura(rs, y) - P
                    f2 = P_Dy_herradura(Dm, y) - P
                    ' Bisects the perimeter residual to 1e-13, capped by cont2 = 100.
                    Do While Math.Abs(f2) >= dif1 And cont1 < cont2
                        cont1 = cont1 + 1
                        If f2 * f1 > 0 Then
                            rs = Dm
                        Else
                            rin = Dm
                        End If
                        Dm = (rin + rs) / 2
                        f1 = P_Dy_herradura(rs, y) - P
                        f2 = P_Dy_herradura(Dm, y) - P
                    Loop
                    ' The next bracket starts at the refined upper end, whose residual has the
                    ' same sign as at ps. The crossing just found is therefore not detected again;
                    ' the sign must flip back first.
                    ri = rs
                    ' Only the first root is kept. Later crossings are still refined but do not
                    ' change the result.
                    If i = 1 Then
                        D_croquis = Dm
                    End If
                    i = i + 1
                End If
            Next j
        End If
        D_Py_herradura = D_croquis
    End Function
End Module
Module herradura_D_Ry
    ''' <summary>
    ''' Same scan-and-bisect search as D_Py_herradura, applied to the ratio A/P at depth y against
    ''' R, starting 0.01 above y. The first root is assigned directly to the result, which stays 0
    ''' if no crossing is found.
    ''' </summary>
    Public Function D_Ry_herradura(ByVal R As Double, ByVal y As Double) As Double
        Dim dif, j, f1, f2, ri, rin, rs, ps, Dm As Double
        Dim cont1, cont2 As Integer
        Const dif1 As Double = 0.0000000000001  'precision

        Dim i As Double
        cont1 = 1
        cont2 = 100
        dif = 1 / 100
        ri = y + 0.01
        ps = ri
        i = 1
        If y <= 0 Then
            Dm = -2
        Else
            For j = 1 To (y * 50) / dif Step 1
                ps = ps + dif
                ' Each ratio calls both forward functions, so every residual costs two full
                ' section evaluations.
                f1 = (A_Dy_herradura(ri, y) / P_Dy_herradura(ri, y)) - R
                f2 = (A_Dy_herradura(ps, y) / P_Dy_herradura(ps, y)) - R
                If f1 * f2 < 0 Then
                    rin = ri
                    rs = ps

                    Dm = (rin + rs) / 2
                    f1 = (A_Dy_herradura(rs, y) / P_Dy_herradura(rs, y)) - R
                    f2 = (A_Dy_herradura(Dm, y) / P_Dy_herradura(Dm, y)) - R
                    Do While Math.Abs(f2) >= dif1 And cont1 < cont2
                        cont1 = cont1 + 1
                        If f2 * f1 > 0 Then
                            rs = Dm
                        Else
                            rin = Dm
                        End If
                        Dm = (rin + rs) / 2
                        f1 = (A_Dy_herradura(rs, y) / P_Dy_herradura(rs, y)) - R
                        f2 = (A_Dy_herradura(Dm, y) / P_Dy_herradura(Dm, y)) - R
                    Loop
                    ri = rs
                    If i = 1 Then
                        D_Ry_herradura = Dm
                    End If
                    i = i + 1
                End If
            Next j
        End If
    End Function
End Module
Module herradura_D_Ty
    ''' <summary>
    ''' Bisection for the diameter whose top width at depth y equals T, on [1e-13, 100] with up to
    ''' 999 halvings; returns 0 for y &lt;= 0. Top width is 0 for D &lt; y and also for D = y, so at
    ''' small D the residual is -T.
    ''' </summary>
    Public Function D_Ty_herradura(ByVal T As Double, ByVal y As Double) As Double
        Dim f1, f2, D1, D2, dif1, Ty As Double
        Dim cont1, cont2 As Integer
        cont1 = 1
        cont2 = 1000
        dif1 = 0.0000000000001
        If y <= 0 Then
            D_Ty_herradura = 0
        Else
            D1 = dif1
            D2 = 100
            D_Ty_herradura = (D1 + D2) / 2

            Ty = T_Dy_herradura(D2, y)
            f1 = Ty - T

            Ty = T_Dy_herradura(D_Ty_herradura, y)
            f2 = Ty - T

            Do While (Math.Abs(f2) >= dif1) And (cont1 < cont2)
                cont1 = cont1 + 1
                ' The upper end D2 moves to the midpoint when the midpoint residual has the same
                ' sign as the residual at D2.
                If f1 * f2 > 0 Then
                    D2 = D_Ty_herradura
                Else
                    D1 = D_Ty_herradura
                End If
                D_Ty_herradura = (D1 + D2) / 2

                Ty = T_Dy_herradura(D2, y)
                f1 = Ty - T

                Ty = T_Dy_herradura(D_Ty_herradura, y)
                f2 = Ty - T
            Loop
        End If
    End Function
End Module
Module herradura_DD_Py
    ''' <summary>
    ''' Same scan as D_Py_herradura, but keeps the second perimeter root. The test i &lt;= 2 writes
    ''' the result at the first and second crossings and ignores later ones, so with exactly one
    ''' crossing the first root is returned.
    ''' </summary>
    Public Function DD_Py_herradura(ByVal P, ByVal y)
        Dim j
        Dim dif, f1, f2, ri, rin, rs, ps, Dm, D_croquis As Double
        Dim cont1, cont2 As Integer
        Const dif1 As Double = 0.0000000000001  'precision
        Dim i As Double
        cont1 = 1
        cont2 = 100
        dif = 1 / 100
        ri = y + 0.000001
        ps = ri
        i = 1
        If y <= 0 Then
            Dm = -2
        Else
            For j = 1 To (y * 50) / dif Step 1
                ps = ps + dif
                f1 = P_Dy_herradura(ri, y) - P
                f2 = P_Dy_herradura(ps, y) - P
                If f1 * f2 < 0 Then
                    rin = ri
                    rs = ps

                    Dm = (rin + rs) / 2
                    f1 = P_Dy_herradura(rs, y) - P
                    f2 = P_Dy_herradura(Dm, y) - P
                    ' Each bracket gets its own 99 halvings, since the second root is the one kept.
                    cont1 = 1
                    Do While Math.Abs(f2) >= dif1 And cont1 < cont2
                        cont1 = cont1 + 1
                        If f2 * f1 > 0 Then
                            rs = Dm
                        Else
                            rin = Dm
                        End If
                        Dm = (rin + rs) / 2
                        f1 = P_Dy_herradura(rs, y) - P
                        f2 = P_Dy_herradura(Dm, y) - P
                    Loop
                    ri = rs
                    If i <= 2 Then
                        D_croquis = Dm
                    End If
                    i = i + 1
                End If
            Next j
        End If
        DD_Py_herradura = D_croquis
    End Function
End Module
Module herradura_DD_Ry
    ''' <summary>
    ''' Ratio version of DD_Py_herradura: scans A/P - R from y + 0.01 upward and refines each
    ''' crossing with its own budget of 99 halvings. It returns the second root, the first root if
    ''' only one exists, or 0 if there is none.
    ''' </summary>
    Public Function DD_Ry_herradura(ByVal R As Double, ByVal y As Double) As Double
        Dim dif, j, f1, f2, ri, rin, rs, ps, Dm As Double
        Dim cont1, cont2 As Integer
        Const dif1 As Double = 0.0000000000001  'precision

        Dim i As Double
        cont1 = 1
        cont2 = 100
        dif = 1 / 100
        ri = y + 0.01
        ps = ri
        i = 1
        If y <= 0 Then
            Dm = -2
        Else
            For j = 1 To (y * 50) / dif Step 1
                ps = ps + dif
                f1 = (A_Dy_herradura(ri, y) / P_Dy_herradura(ri, y)) - R
                f2 = (A_Dy_herradura(ps, y) / P_Dy_herradura(ps, y)) - R
                If f1 * f2 < 0 Then
                    rin = ri
                    rs = ps

                    Dm = (rin + rs) / 2
                    f1 = (A_Dy_herradura(rs, y) / P_Dy_herradura(rs, y)) - R
                    f2 = (A_Dy_herradura(Dm, y) / P_Dy_herradura(Dm, y)) - R
                    cont1 = 1
                    Do While Math.Abs(f2) >= dif1 And cont1 < cont2
                        cont1 = cont1 + 1
                        If f2 * f1 > 0 Then
                            rs = Dm
                        Else
                            rin = Dm
                        End If
                        Dm = (rin + rs) / 2
                        f1 = (A_Dy_herradura(rs, y) / P_Dy_herradura(rs, y)) - R
                        f2 = (A_Dy_herradura(Dm, y) / P_Dy_herradura(Dm, y)) - R
                    Loop
                    ri = rs
                    If i <= 2 Then
                        DD_Ry_herradura = Dm
                    End If
                    i = i + 1
                End If
            Next j
        End If
    End Function
End Module
Module herradura_P_Dy
    ''' <summary>
    ''' Arc length of the section boundary below depth y, split into the same three bands as
    ''' A_Dy_herradura. Each band adds radius times swept angle: 2D·angle for the two lower bands
    ''' and D·angle for the top band, whose arc has radius D/2.
    ''' </summary>
    Public Function P_Dy_herradura(ByVal D As Double, ByVal y As Double) As Double
        Dim p1, p2, p3, ts, ys, ps, x1, x2, x3 As Double
        If y > D Then
            P_Dy_herradura = 0
        Else
            ts = 0.08856217 * D
            If y <= ts Then
                ys = y
                x1 = (ys - D) / D
                ' At y = 0 the arcsin is -π/2 and the added constant cancels it, giving a
                ' perimeter near 0. At y = ts the same line gives the full bottom arc.
                p1 = (2 * D) * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945) 'alfa=2xArctan(...)+x/2r de acuerdo a tabla2-libro1 teoria-calculo- pag42 3.5 hidraulica de canales
                p2 = 0
                p3 = 0
            ElseIf y > ts And y <= (1 / 2) * D Then
                ' The bottom band is fixed at ts, and p2 is the difference of two arcsins, so it
                ' is 0 when y = ts and grows with y.
                ys = ts
                ps = y
                x1 = (ys - D) / D
                p1 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945)
                x1 = (2 * ps - D) / (2 * D)
                x2 = (2 * ys - D) / (2 * D)
                p2 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) - Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1)))
                p3 = 0
            Else
                ys = ts
                ps = (1 / 2) * D
                x1 = (ys - D) / D
                p1 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945)
                x1 = (2 * ps - D) / (2 * D)
                x2 = (2 * ys - D) / (2 * D)
                p2 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) - Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1)))
                x3 = (2 * y - D) / D
                ' p3 runs from 0 at y = D/2 to D·π/2 at y = D.
                p3 = D * (Math.Atan(x3 / Math.Sqrt(-x3 * x3 + 1)))
            End If
            P_Dy_herradura = p1 + p2 + p3
        End If
    End Function
End Module
Module herradura_R_Dy
    ''' <summary>
    ''' Computes area and perimeter in one pass, using the same band formulas as A_Dy_herradura and
    ''' P_Dy_herradura, and returns their quotient; returns 0 for y &gt; D.
    ''' </summary>
    Public Function R_Dy_herradura(ByVal D As Double, ByVal y As Double) As Double 'Radio Hidraulico punto 5- Areas y perimetros mojados pag 296 24 apendice-hidraulica fluidos de frank white
        'ojo para ver que formula de perimetro soportan algunos radios hidraulicos podrian ser negativos r=A/pm=(inf)/cota
        Dim A, A1, A2, A3, Pm1, Pm2, Pm3, ts, ys, ps, Pm, x1, x2, x3 As Double
        If y > D Then
            R_Dy_herradura = 0
        Else
            ts = 0.08856217 * D
            If y <= ts Then
                ys = y
                x1 = (ys - D) / D
                A1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                ' This uses a truncated π literal where A_Dy_herradura uses Math.PI, so the area
                ' here can differ in the last digits. The search functions build their ratio from
                ' A_Dy_herradura and P_Dy_herradura, not from this function.
                A1 = A1 + ((3.141592653589 * (D ^ 2)) / 2)
                Pm1 = (2 * D) * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945) 'alfa=2xArctan (...)+x/2r de acuerdo a tabla2-libro1 teoria-calculo- pag42 3.5 hidraulica de canales
                A2 = 0
                Pm2 = 0
                A3 = 0
                Pm3 = 0
            ElseIf y > ts And y <= (1 / 2) * D Then
                ys = ts
                ps = y
                x1 = (ys - D) / D
                A1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                A1 = A1 + ((3.141592653589 * (D ^ 2)) / 2)
                Pm1 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945)
                ' The area uses x with denominator 8D and the perimeter below uses x with
                ' denominator 2D. Both equal (2p - D)/(2D); for example, (8p - 4D)/(8D) reduces to
                ' the same value.
                x1 = ((8 * ps) - (4 * D)) / (8 * D)
                x2 = ((8 * ys) - (4 * D)) / (8 * D)
                A2 = (((2 * ps) - D) / 4) * (((3 * (D ^ 2) + (4 * D * ps) - (4 * (ps ^ 2))) ^ 0.5))
                A2 = A2 + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                A2 = A2 - (((2 * ys) - D) / 4) * (((3 * (D ^ 2) + (4 * D * ys) - (4 * (ys ^ 2))) ^ 0.5))
                A2 = A2 - ((D ^ 2) * Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1))) - (D * (ps - ys))
                x1 = (2 * ps - D) / (2 * D)
                x2 = (2 * ys - D) / (2 * D)
                Pm2 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) - Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1)))
                A3 = 0
                Pm3 = 0
            Else

                ys = ts
                ps = (1 / 2) * D
                x1 = (ys - D) / D
                A1 = (ys - D) * ((ys * (2 * D - ys)) ^ 0.5) + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                A1 = A1 + ((3.141592653589 * (D ^ 2)) / 2)
                Pm1 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) + 1.5707963267945)
                x1 = ((8 * ps) - (4 * D)) / (8 * D)
                x2 = ((8 * ys) - (4 * D)) / (8 * D)
                A2 = (((2 * ps) - D) / 4) * ((3 * (D ^ 2) + (4 * D * ps) - (4 * (ps ^ 2))) ^ 0.5)
                A2 = A2 + ((D ^ 2) * Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)))
                A2 = A2 - (((2 * ys) - D) / 4) * ((3 * (D ^ 2) + (4 * D * ys) - (4 * (ys ^ 2))) ^ 0.5)
                A2 = A2 - ((D ^ 2) * Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1))) - (D * (ps - ys))
                x1 = (2 * ps - D) / (2 * D)
                x2 = (2 * ys - D) / (2 * D)
                Pm2 = 2 * D * (Math.Atan(x1 / Math.Sqrt(-x1 * x1 + 1)) - Math.Atan(x2 / Math.Sqrt(-x2 * x2 + 1)))
                x3 = (2 * y - D) / D
                A3 = (((2 * y - D) / 2) * ((D * y - (y ^ 2)) ^ 0.5)) + ((D ^ 2) / 4) * (Math.Atan(x3 / Math.Sqrt(-x3 * x3 + 1)))
                Pm3 = D * (Math.Atan(x3 / Math.Sqrt(-x3 * x3 + 1)))
            End If
            A = A1 + A2 + A3
            Pm = Pm1 + Pm2 + Pm3
            ' The ratio is taken between the band totals, not per band.
            R_Dy_herradura = A / Pm
        End If
    End Function
End Module
Module herradura_T_Dy
    ''' <summary>
    ''' Top width at depth y, with one formula per band; each gives the horizontal chord across the
    ''' section at that height.
    ''' </summary>
    Public Function T_Dy_herradura(ByVal D As Double, ByVal y As Double) As Double
        Dim ts As Double
        If y > D Then
            T_Dy_herradura = 0
        Else
            ts = 0.08856217 * D
            If y <= ts Then
                ' Chord of a circle of radius D at height y above its lowest point.
                T_Dy_herradura = 2 * ((y * (2 * D - y)) ^ 0.5)
            ElseIf y > ts And y <= (1 / 2) * D Then
                ' At y = D/2 this gives √(4D²) - D = D, which equals the upper-band formula at the
                ' same depth, so the width is continuous there.
                T_Dy_herradura = ((3 * (D ^ 2) - 4 * (y ^ 2) + (4 * y * D)) ^ 0.5) - D
            Else
                ' Falls to 0 at y = D.
                T_Dy_herradura = (2) * ((D * y - (y ^ 2)) ^ 0.5)
            End If
        End If
    End Function
End Module
Module herradura_Y_AD
    ''' <summary>
    ''' Finds the depth for area A in a section of diameter D by bisection on [1e-13, 0.99D], with
    ''' at most 99 halvings; returns 0 for D &lt;= 0.
    ''' </summary>
    Public Function y_AD_herradura(ByVal A As Double, ByVal D As Double) As Double 'no falla
        Dim cont1, cont2 As Integer
        Dim dif1, a1, a2, a3, f1, f2 As Double
        cont1 = 1
        cont2 = 100
        dif1 = 0.0000000000001 'precision
        If D <= 0 Then
            y_AD_herradura = 0
        Else
            a1 = dif1
            a2 = D * 0.99
            y_AD_herradura = (a1 + a2) / 2
            ' f1 is the residual at the upper end a2. It is recomputed on every pass because a2
            ' moves.
            a3 = A_Dy_herradura(D, a2)
            f1 = a3 - A
            a3 = A_Dy_herradura(D, y_AD_herradura)
            f2 = a3 - A
            Do While Math.Abs(f2) >= dif1 And cont1 < cont2 'precision
                cont1 = cont1 + 1
                If f1 * f2 > 0 Then
                    a2 = y_AD_herradura
                Else
                    a1 = y_AD_herradura
                End If
                y_AD_herradura = (a1 + a2) / 2

                a3 = A_Dy_herradura(D, a2) 'conociendo D encontramos primero el maximo
                f1 = a3 - A
                a3 = A_Dy_herradura(D, y_AD_herradura)
                f2 = a3 - A
            Loop
        End If
    End Function
End Module
Module herradura_Y_inf_TD
    ''' <summary>
    ''' Finds a depth at or below D/2 where the top width equals T, by bisection on [1e-4, D/2] with
    ''' a 1e-13 tolerance and up to 999 halvings; returns 0 for D &lt;= 0.
    ''' </summary>
    Public Function Y_inf_TD_herradura(ByVal T As Double, ByVal D As Double) As Double
        Dim cont1, cont2 As Integer
        Dim dif1, a1, a2 As Double
        cont1 = 1
        cont2 = 1000
        dif1 = 0.0001 'por la formulasde p 40 y de t'?

        If D <= 0 Then
            Y_inf_TD_herradura = 0
        Else
            ' The width at y = D/2 is exactly D according to T_Dy_herradura, so this case is
            ' answered directly.
            If T = D Then
                Y_inf_TD_herradura = D / 2
            Else
                ' dif1 serves only as the lower end of the bracket here; the loop uses its own
                ' 1e-13 tolerance.
                a1 = dif1
                a2 = D * 0.5
                Y_inf_TD_herradura = (a1 + a2) / 2

                Dim ntarea As Double
                ntarea = T_Dy_herradura(D, a2)
                Dim f1 As Double = ntarea - T

                ntarea = T_Dy_herradura(D, Y_inf_TD_herradura)
                Dim f2 As Double = ntarea - T

                Do While (Math.Abs(f2) >= 0.0000000000001) And (cont1 < cont2)
                    cont1 = cont1 + 1

                    If f1 * f2 > 0 Then
                        a2 = Y_inf_TD_herradura
                    Else
                        a1 = Y_inf_TD_herradura
                    End If

                    Y_inf_TD_herradura = (a1 + a2) / 2

                    ntarea = T_Dy_herradura(D, a2)
                    f1 = ntarea - T

                    ntarea = T_Dy_herradura(D, Y_inf_TD_herradura)
                    f2 = ntarea - T
                Loop
            End If
        End If
    End Function
End Module
Module Circulo_yy_RD  'no calcula para D=0
    ''' <summary>
    ''' Finds the depth in a full circle of diameter D whose area-to-perimeter ratio equals Rh, by
    ''' bisection on [0.81280312734·D, D]. Returns -2 for D &lt;= 0 or when the residuals at the two
    ''' ends do not change sign.
    ''' </summary>
    Public Function yy_RD_Circulo(ByVal Rh As Double, ByVal D As Double) As Double 'no falla
        Dim p1, p2, p3, p4, y, alfa, a1, a2 As Double
        Dim cont1, cont2 As Integer
        cont1 = 1
        cont2 = 1000
        a1 = D * 0.81280312734
        a2 = D
        If D <= 0 Then
            yy_RD_Circulo = -2
        Else

            ' y is reused as the arcsin argument (2a - D)/D here, not as a depth.
            y = (2 * a1 - D) / D
            ' alfa is the arc length below depth a1, D·(arcsin + π/2), which runs from 0 at the
            ' bottom to πD at the top.
            alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
            p1 = ((2 * a1 - D) / 2) * ((D * a1 - (a1 ^ 2)) ^ 0.5)
            p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
            ' At a = D the area is πD²/4 and alfa is about πD, so the ratio at the upper end is
            ' about D/4.
            p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
            p2 = p1 / alfa - Rh

            y = (2 * a2 - D) / D
            alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
            p1 = ((2 * a2 - D) / 2) * ((D * a2 - (a2 ^ 2)) ^ 0.5)
            p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
            p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
            p3 = p1 / alfa - Rh
            ' A strict sign change is required; an exact zero at either end falls through to the
            ' -2 branch.
            If (p2 * p3 < 0) Then
                yy_RD_Circulo = (a1 + a2) / 2
                ' Recomputes the upper-end residual already held in p3, then the residual at the
                ' midpoint.
                y = (2 * a2 - D) / D
                alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
                p1 = ((2 * a2 - D) / 2) * ((D * a2 - (a2 ^ 2)) ^ 0.5)
                p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
                p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
                p3 = p1 / alfa - Rh
                y = (2 * yy_RD_Circulo - D) / D
                alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
                p1 = ((2 * yy_RD_Circulo - D) / 2) * ((D * yy_RD_Circulo - (yy_RD_Circulo ^ 2)) ^ 0.5)
                p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
                p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
                p4 = p1 / alfa - Rh
                Do While (Math.Abs(p4) >= 0.0000000000001) And (cont1 < cont2)

                    cont1 = cont1 + 1

                    ' When the midpoint has the same sign as the upper end, the upper end moves to
                    ' the midpoint.
                    If (p3 * p4 > 0) Then
                        a2 = yy_RD_Circulo
                    Else
                        a1 = yy_RD_Circulo
                    End If

                    yy_RD_Circulo = (a1 + a2) / 2

                    ' The residual at a2 is recomputed on every pass because a2 may have moved.
                    y = (2 * a2 - D) / D
                    alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
                    p1 = ((2 * a2 - D) / 2) * ((D * a2 - (a2 ^ 2)) ^ 0.5)
                    p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
                    p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
                    p3 = p1 / alfa - Rh
                    y = (2 * yy_RD_Circulo - D) / D
                    alfa = (Math.Atan(y / Math.Sqrt(-y * y + 1)) + 1.5707963267945) * D
                    p1 = ((2 * yy_RD_Circulo - D) / 2) * ((D * yy_RD_Circulo - (yy_RD_Circulo ^ 2)) ^ 0.5)
                    p1 = p1 + ((D ^ 2) * (Math.Atan(y / Math.Sqrt(-y * y + 1))) / 4)
                    p1 = p1 + ((3.141592653589 * (D ^ 2)) / 8)
                    p4 = p1 / alfa - Rh
                Loop
            Else
                yy_RD_Circulo = -2 'estas aqui usualmente cuando Rh=0.022580381815155501
                Exit Function
            End If
        End If
    End Function
End Module
