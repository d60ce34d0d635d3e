''' <summary>
''' Finds by bisection the depth in a circular section of diameter D where A^(5/3)/P^(2/3) equals
''' Kn, taking A and P from A_Dy_circulo and P_Dy_Circulo. It searches between a tiny depth and a
''' fixed fraction of D, and shows a message and returns -2 when the residual has the same sign at
''' both ends.
''' </summary>
Module TN_Circular
    '
    Function Circular_TN(ByVal D As Double, ByVal Kn As Double) As Double

        '
        Dim A2, A3, AA, F1, F2, F3, Ym, I As Double
        Dim Dy_1, Dy_2, P1, P2, Pm, TOL As Double
        TOL = 1.0E-13 ' tolerancia
        Dy_1 = 0.00001
        Dy_2 = D * 0.938181216161
        Ym = (Dy_1 + Dy_2) / 2

        '
        A2 = A_Dy_circulo(D, Dy_1)              'A para Dy_1
        A3 = A_Dy_circulo(D, Dy_2)              'A para Dy_2
        AA = A_Dy_circulo(D, Ym)           'A para Ym
        P1 = P_Dy_Circulo(D, Dy_1)
        P2 = P_Dy_Circulo(D, Dy_2)
        Pm = P_Dy_Circulo(D, Ym)
        '
        F1 = (A2 ^ (5 / 3)) / (P1 ^ (2 / 3)) - Kn
        F2 = (A3 ^ (5 / 3)) / (P2 ^ (2 / 3)) - Kn
        F3 = (AA ^ (5 / 3)) / (Pm ^ (2 / 3)) - Kn

        '
        If F1 * F2 > 0 Then
            MsgBox("Disminur el gasto o aumentar el diámetro")
            Ym = -2
        Else
            '
            I = 1  'Contador de iteraciones
            '
            Dim M As Double ' Maximo numero de iteraciones
            M = 1000
            '
            Do While Math.Abs(F3) >= TOL And I < M
                I = I + 1
                '
                If (F2 * F3) > 0 Then
                    Dy_2 = Ym
                Else
                    Dy_1 = Ym
                End If
                '
                Ym = (Dy_1 + Dy_2) / 2
                A3 = A_Dy_circulo(D, Dy_2)                  'A para Dy_2
                AA = A_Dy_circulo(D, Ym)
                P2 = P_Dy_Circulo(D, Dy_2)                 'P para Dy_2
                Pm = P_Dy_Circulo(D, Ym)             'P para Ym
                '
                F2 = (A3 ^ (5 / 3)) / (P2 ^ (2 / 3)) - Kn
                F3 = (AA ^ (5 / 3)) / (Pm ^ (2 / 3)) - Kn
            Loop
        End If
        Circular_TN = Ym
    End Function
End Module
