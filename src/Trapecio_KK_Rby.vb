Imports System
Imports System.Math
Module Trapecio_KK_Rby
    ''' <summary>
    ''' Finds the side slope k of a symmetric trapezoid by solving R(b + 2y√(k²+1)) = by + ky² for
    ''' k.
    ''' </summary>
    Public Function KK_Rby_trapecio(R As Double, b As Double, y As Double) As Double 'R: radio hidráulico, b:solera, y: tirante normal, k=talud
        Dim k, Df, Xl, Xr As Double
        Dim Yo, Yn, Ym, Y1, Y2, DY, cuenta, paso As Double
        Dim intentos, a As Integer
        DY = 0.001 ' diferencial de intervalo
        intentos = 1 'inicia a contar los intentos de calculos
        a = 100 ' maximo de intentos antes de detenerce
        Yo = 0 ' inicia la variable Yo en 0
        Yn = DY 'y crece en DY
        cuenta = 1 'cuenta los cambios de signo encontrados
        ' Zero R or y skips the search, and k is returned as 0.
        If R = 0 Or y = 0 Then
            Ym = 0
        Else
            ' Scans k from 0 to 20 in 20 000 steps of DY.
            For paso = 1 To 20 / DY 'paso contador de intervalos
                Yn = Yn + DY
                ' Residual of that equation; with b = 2, y = 1, R = 0.6213 it is 0 at k = 1.
                Xl = 2 * y * R * ((Yo) ^ 2 + 1) ^ 0.5 - Yo * y ^ 2 + b * (R - y)
                Xr = 2 * y * R * ((Yn) ^ 2 + 1) ^ 0.5 - Yn * y ^ 2 + b * (R - y)

                If Xl * Xr < 0 Then 'identifica donde hay cambio de signo

                    Y1 = Yo
                    Y2 = Yn
                    Ym = (Y1 + Y2) / 2

                    Xr = 2 * y * R * ((Y2) ^ 2 + 1) ^ 0.5 - Y2 * y ^ 2 + b * (R - y)
                    Df = 2 * y * R * ((Ym) ^ 2 + 1) ^ 0.5 - Ym * y ^ 2 + b * (R - y)
                    intentos = 1 ' cada raíz tiene sus propios intentos
                    While Abs(Df) >= 0.0000000000001 And intentos < a 'se cicla mientras Abs(Df)>=1E-13 y los intentos sean menores al valor de "a"

                        intentos = intentos + 1
                        ' Midpoint has the right end's sign, so the root lies in [Y1, Ym].
                        If Xr * Df > 0 Then
                            Y2 = Ym
                        Else
                            Y1 = Ym
                        End If
                        Ym = (Y1 + Y2) / 2

                        Xr = 2 * y * R * ((Y2) ^ 2 + 1) ^ 0.5 - Y2 * y ^ 2 + b * (R - y)
                        Df = 2 * y * R * ((Ym) ^ 2 + 1) ^ 0.5 - Ym * y ^ 2 + b * (R - y)
                    End While
                    Yo = Y2


                    ' The residual is convex in k, so there are at most two roots and the second
                    ' overwrites k: that example also has a root near 1.78, which is what gets
                    ' returned.
                    If cuenta <= 2 Then ' solo se consideran los dos primeros cambios de signo
                        k = Ym
                    End If
                    cuenta = cuenta + 1
                End If

            Next


        End If


        If b = 0 Then        ' funcion solo para sección triangular
            Yo = DY
            Yn = 10 'valor mas grande ever encontrado de y/b
            Ym = (Yo + Yn) / 2

            Xr = 2 * y * R * ((Yn) ^ 2 + 1) ^ 0.5 - Yn * y ^ 2
            Df = 2 * y * R * ((Ym) ^ 2 + 1) ^ 0.5 - Ym * y ^ 2
            intentos = 1
            a = 100


            While Abs(Df) >= DY And intentos < a 'se cicla mientras Abs(Df)>=DY y los intentos sean menores al valor de "a"
                intentos = intentos + 1
                If Xr * Df > 0 Then
                    Yn = Ym
                Else
                    Yo = Ym
                End If
                Ym = (Yo + Yn) / 2
                Xr = 2 * y * R * ((Yn) ^ 2 + 1) ^ 0.5 - Yn * y ^ 2
                Df = 2 * y * R * ((Ym) ^ 2 + 1) ^ 0.5 - Ym * y ^ 2
            End While


        End If



        Return k
    End Function
End Module
