Module TN_Circular
    '
    Function Circular_TN(ByVal D As Double, ByVal Kn As Double) As Double

        '
        Dim A2, A3, AA, F1, F2, F3, Delta_Y, I As Double
        Dim Dy_1, Dy_2, Dv1, Dv2, Dvdn, n As Double
        n = 1.0E-13 ' tolerancia
        Dy_1 = 0.00001
        Dy_2 = D * 0.938181216161
        Delta_Y = (Dy_1 + Dy_2) / 2

        '
        A2 = A_Dy_circulo(D, Dy_1)              'A para Dy_1
        A3 = A_Dy_circulo(D, Dy_2)              'A para Dy_2
        AA = A_Dy_circulo(D, Delta_Y)           'A para Delta_Y
        Dv1 = P_Dy_Circulo(D, Dy_1)
        Dv2 = P_Dy_Circulo(D, Dy_2)
        Dvdn = P_Dy_Circulo(D, Delta_Y)
        '
        F1 = (A2 ^ (5 / 3)) / (Dv1 ^ (2 / 3)) - Kn
        F2 = (A3 ^ (5 / 3)) / (Dv2 ^ (2 / 3)) - Kn
        F3 = (AA ^ (5 / 3)) / (Dvdn ^ (2 / 3)) - Kn

        '
        If F1 * F2 > 0 Then
            MsgBox("Disminur el gasto o aumentar el diámetro")
            ' A negative depth marks no solution; callers must check for it.
            Delta_Y = -2
        Else
            '
            I = 1  'Contador de iteraciones
            '
            Dim M As Double ' Maximo numero de iteraciones
            M = 1000
            '
            Do While Math.Abs(F3) >= n And I < M
                I = I + 1
                '
                If (F2 * F3) > 0 Then
                    Dy_2 = Delta_Y
                Else
                    Dy_1 = Delta_Y
                End If
                '
                Delta_Y = (Dy_1 + Dy_2) / 2
                A3 = A_Dy_circulo(D, Dy_2)                  'A para Dy_2
                AA = A_Dy_circulo(D, Delta_Y)
                Dv2 = P_Dy_Circulo(D, Dy_2)                 'P para Dy_2
                Dvdn = P_Dy_Circulo(D, Delta_Y)             'P para Delta_Y
                '
                F2 = (A3 ^ (5 / 3)) / (Dv2 ^ (2 / 3)) - Kn
                F3 = (AA ^ (5 / 3)) / (Dvdn ^ (2 / 3)) - Kn
            Loop
        End If
        Circular_TN = Delta_Y
    End Function
End Module
