Module Y_conjugado
    ''' <summary>
    ''' First moment of the wetted area about the free surface, the integral from 0 to y of
    ''' (y - η)·T(η) dη, by Simpson's rule on 200 strips.
    ''' </summary>
    Private Function Momento_Area(T As Func(Of Double, Double), y As Double) As Double
        Const N As Integer = 200
        Dim h As Double = y / N
        Dim suma As Double = y * T(0)
        For i As Integer = 1 To N
            suma += If(i = N, 1, If(i Mod 2 = 1, 4, 2)) * (y - i * h) * T(i * h)
        Next
        Return suma * h / 3
    End Function

    ''' <summary>Momentum function M(y) = Q²/(g·A) + A·ȳ.</summary>
    Public Function Fuerza_Especifica(A As Func(Of Double, Double), T As Func(Of Double, Double), g As Double, y As Double, Q As Double) As Double
        Return Q ^ 2 / (g * A(y)) + Momento_Area(T, y)
    End Function

    ''' <summary>
    ''' Bisection finds the depth on the other side of the critical depth yc with the same momentum
    ''' function as y, as Y_a_Trapecial does for the specific energy. Ymax is the highest depth the
    ''' section holds: 1000 for open channels, D for closed ones.
    ''' </summary>
    Private Function Y_conj(A As Func(Of Double, Double), T As Func(Of Double, Double), g As Double, y As Double, Q As Double, yc As Double, Ymax As Double) As Double
        Dim y1, y2, y3, M, Ea2, Ea3, Cont As Double
        Dim tol As Double = 0.0000000001
        M = Fuerza_Especifica(A, T, g, y, Q)
        If y < yc Then
            If Fuerza_Especifica(A, T, g, Ymax, Q) < M Then
                MsgBox("El tirante conjugado, no se puede presentar debido a que es mayor que el diámetro")
                Return Ymax
            End If
            y1 = yc
            y2 = Ymax
        ElseIf y > yc Then
            y1 = 0
            y2 = yc
        Else
            Return yc
        End If
        y3 = (y1 + y2) / 2
        Ea2 = Fuerza_Especifica(A, T, g, y2, Q) - M
        Ea3 = Fuerza_Especifica(A, T, g, y3, Q) - M
        Cont = 1
        While (Math.Abs(Ea3) >= tol) And (Cont < 1000)
            Cont += 1
            If (Ea2 * Ea3) > 0 Then
                y2 = y3
                Ea2 = Ea3
            Else
                y1 = y3
            End If
            y3 = (y1 + y2) / 2
            Ea3 = Fuerza_Especifica(A, T, g, y3, Q) - M
        End While
        Return y3
    End Function

    Public Function Y_conj_Trapecial(b As Double, k As Double, g As Double, y As Double, Q As Double) As Double
        Return Y_conj(Function(h) A_byk_trapecio(b, k, k, h), Function(h) T_byk_trapecio(b, k, k, h), g, y, Q, Trapecial_TC(b, k, k, Q ^ 2 / g), 1000)
    End Function

    Public Function Y_conj_Circular(D As Double, g As Double, y As Double, Q As Double) As Double
        Return Y_conj(Function(h) A_Dy_circulo(D, h), Function(h) T_Dy_Circulo(D, h), g, y, Q, Circular_TC(D, Q ^ 2 / g), D)
    End Function

    Public Function Y_conj_Parabola(k As Double, g As Double, y As Double, Q As Double) As Double
        Return Y_conj(Function(h) A_yk_parabola(h, k), Function(h) T_yk_parabola(h, k), g, y, Q, Parabola_TC(k, Q ^ 2 / g), 1000)
    End Function

    Public Function Y_conj_Herradura(D As Double, g As Double, y As Double, Q As Double) As Double
        Return Y_conj(Function(h) A_Dy_herradura(D, h), Function(h) T_Dy_herradura(D, h), g, y, Q, Herradura_TC(D, Q ^ 2 / g), D)
    End Function
End Module
