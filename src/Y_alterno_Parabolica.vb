''' <summary>
''' Finds the alternate depth in a parabolic channel of coefficient K. This is the depth on the
''' other side of the critical depth from Parabola_TC whose specific energy equals that of y, found
''' by bisection on the energy difference.
''' </summary>
Module Y_alterno_Parabolica
    Public Function Y_a_Parabola(K As Double, y As Double, Q As Double, alpha As Double, theta As Double) As Double
        ' Gravity is fixed at 9.81 here instead of being passed in as a parameter.
        Dim g As Single = 9.81, y1, y2, y3, tol, Ea1, Ea2, Ea3, kc As Double, yc, IterMax, Pasitos As Double

        tol = 1.0E-15 'Margen de error
        kc = (alpha * Q ^ 2) / (g * Math.Cos(theta))
        ' yc splits the search. Depths below it are matched above yc up to 1000, and depths
        ' above it are matched between 0 and yc.
        yc = TC_Parabola.Parabola_TC(K, kc)

        If y < yc Then        'Asignacion de intervalos
            y1 = yc + tol
            y2 = 1000
        ElseIf y > yc Then
            y1 = 0
            y2 = yc - tol
        ElseIf y = yc Then
            ' When y equals the critical depth, the interval collapses to yc and Ea3 is already
            ' zero, so yc is returned without iterating.
            y1 = yc
            y2 = yc
        End If

        y3 = (y1 + y2) / 2

        Ea1 = Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y1, K), g, y1, Q, alpha, theta) - Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y, K), g, y, Q, alpha, theta)
        Ea2 = Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y2, K), g, y2, Q, alpha, theta) - Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y, K), g, y, Q, alpha, theta)
        Ea3 = Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y3, K), g, y3, Q, alpha, theta) - Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y, K), g, y, Q, alpha, theta)

        Pasitos = 1
        IterMax = 1000

        Do While Math.Abs(Ea3) >= tol And Pasitos < IterMax

            Pasitos = Pasitos + 1       'Proceso de encontrar la Y verdadera por le metodo biseccion

            ' Equal signs at y2 and at the midpoint mean the root lies between y1 and y3, so the
            ' upper end moves in.
            If Ea2 * Ea3 > 0 Then
                y2 = y3
            Else
                y1 = y3
            End If

            y3 = (y1 + y2) / 2

            Ea2 = Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y2, K), g, y2, Q, alpha, theta) - Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y, K), g, y, Q, alpha, theta)
            Ea3 = Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y3, K), g, y3, Q, alpha, theta) - Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(y, K), g, y, Q, alpha, theta)

        Loop

        ' The loop ends at the tolerance or after 999 halvings, whichever comes first.
        Return y3

    End Function
End Module
