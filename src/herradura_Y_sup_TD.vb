Option Strict On
Option Explicit On

Module herradura_Y_sup_TD
    ''' <summary>
    ''' Finds a depth in [D/2, D] whose top width equals T, by bisection with at most 1000 steps and
    ''' a 1e-13 tolerance. Returns 0 when D &lt;= 0.
    ''' </summary>
    Function Y_sup_TD_herradura(ByVal T As Double, ByVal D As Double) As Double
        ' Calculo del tirante dado T y D de un canal de herradura circular
        ' D diametro tubería m
        ' Y tirante m
        '''' algoritmo método de la bisección

        Dim x1 As Double
        Dim x0 As Double

        Dim xs As Double, xi As Double, y As Double

        Dim itera1 As Integer = 1
        Dim itera0a As Integer = 1000
        Dim T1 As Double
        Dim a As Double = 0.0001
        If D <= 0 Then
            y = 0
        ElseIf T = D Then
            y = D / 2
        Else
            xi = D * 0.5
            xs = D
            y = (xi + xs) / 2
            ' calcula el primer intervalo
            T1 = T_Dy_herradura(D, xs)
            x1 = T1 - T
            T1 = T_Dy_herradura(D, y)
            x0 = T1 - T
            ' cálculo del tirante y 
            While Math.Abs(x0) >= 0.0000000000001 And itera1 < itera0a
                itera1 += 1
                ' A residual with the same sign as at xs means the root lies below y.
                If x1 * x0 > 0 Then
                    xs = y
                Else
                    xi = y
                End If
                y = (xi + xs) / 2
                T1 = T_Dy_herradura(D, xs)
                x1 = T1 - T
                T1 = T_Dy_herradura(D, y)
                x0 = T1 - T
            End While
        End If
        Y_sup_TD_herradura = y
    End Function

End Module
