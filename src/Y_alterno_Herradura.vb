Module Y_alterno_Herradura
    ''' <summary>
    ''' Bisection finds the depth on the other side of Max1 with the same specific energy as y.
    ''' </summary>
    Public Function Y_a_Herradura(D As Double, g As Double, y As Double, Q As Double, alpha As Double, theta As Double) As Double
        Dim y1, y2, y3, tol, Ea1, Ea2, Ea3, Energia_alt1, Max1, Min1, Pasitos, Yal As Double

        tol = 1.0E-15 'Margen de error
        Energia_alt1 = (alpha * Q ^ 2) / (g * Math.Cos(theta)) 'Calcula la energia
        ' Max1 splits the search. Depths below it are matched above Max1 up to 1000, and depths
        ' above it are matched between 0 and Max1.
        Max1 = TC_Herradura.Herradura_TC(D, Energia_alt1)

        If y < Max1 Then        'Asignacion de intervalos
            y1 = Max1 + tol
            y2 = 1000
        ElseIf y > Max1 Then
            y1 = 0
            y2 = Max1 - tol
        ElseIf y = Max1 Then
            y1 = Max1
            y2 = Max1
        End If

        y3 = (y1 + y2) / 2

        Ea1 = Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y1), g, y1, Q, alpha, theta) - Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y), g, y, Q, alpha, theta)
        Ea2 = Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y2), g, y2, Q, alpha, theta) - Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y), g, y, Q, alpha, theta)
        Ea3 = Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y3), g, y3, Q, alpha, theta) - Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y), g, y, Q, alpha, theta)

        Pasitos = 1
        Min1 = 1000

        ' The loop stops on a residual below tol or after 999 halvings.
        Do While Math.Abs(Ea3) >= tol And Pasitos < Min1

            Pasitos = Pasitos + 1        'Proceso de encontrar la Y verdadera por le metodo biseccion

            ' When Ea2 and Ea3 share a sign, the root lies between y1 and y3.
            If Ea2 * Ea3 > 0 Then
                y2 = y3
            Else
                y1 = y3
            End If

            y3 = (y1 + y2) / 2

            Ea2 = Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y2), g, y2, Q, alpha, theta) - Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y), g, y, Q, alpha, theta)
            Ea3 = Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y3), g, y3, Q, alpha, theta) - Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, y), g, y, Q, alpha, theta)

        Loop

        Yal = y3
        ' The depth is still returned after the warning.
        If y3 >= D Then MsgBox("El tirante alterno, no se puede presentar debido a que es mayor que el diámetro")

        Return Yal

    End Function
End Module
