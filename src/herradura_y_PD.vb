Option Strict On
Option Explicit On

Module herradura_y_PD
    ''' <summary>
    ''' Finds the depth y in (1e-13, 0.99 D) whose wetted perimeter equals P, by bisection with at
    ''' most 1000 steps. Returns 0 when D &lt;= 0.
    ''' </summary>
    Function y_PD_herradura(ByVal P As Double, ByVal D As Double) As Double
        ' Calculo del tirante dado D y P de un canal de herradura circular
        ' P perimetro mojado m
        ' D diametro tubería m
        ' y tirante m
        '''' algoritmo método de la bisección

        Dim x1 As Double
        Dim x0 As Double

        Dim x As Double, xi As Double, xs As Double

        Dim itera1 As Integer = 1
        Dim itera0a As Integer = 1000
        Dim Py As Double

        ' a is both the lower end of the bracket and the stop tolerance on the perimeter residual.
        Dim a As Double = 0.0000000000001

        If D <= 0 Then
            x = 0
        Else
            xi = a : xs = D * 0.99
            x = (xi + xs) / 2

            ' calcula el primer intervalo
            Py = P_Dy_herradura(D, xs)
            x1 = Py - P
            Py = P_Dy_herradura(D, x)
            x0 = Py - P

            While Math.Abs(x0) >= a And itera1 < itera0a
                itera1 += 1
                ' A residual with the same sign as at the upper end means the root lies below the
                ' midpoint.
                If x1 * x0 > 0 Then
                    xs = x
                Else
                    xi = x
                End If
                x = (xi + xs) / 2

                Py = P_Dy_herradura(D, xs)
                x1 = Py - P

                Py = P_Dy_herradura(D, x)
                x0 = Py - P
            End While

        End If
        Return x
    End Function

End Module
