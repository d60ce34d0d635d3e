Option Strict On
Option Explicit On

Module Trapecio_K_Rby
    ''' <summary>
    ''' Finds the side slope k of a symmetric section for which R·P − A = 0, that is 2yR√(k² + 1) −
    ''' k y² + b(R − y) = 0. b = 2, y = 1 and R ≈ 0.6213 give k ≈ 1. Returns 0 when R or y is 0, or
    ''' when no root is found up to k ≈ 20.
    ''' </summary>
    Function K_Rby_trapecio(ByVal R As Double, ByVal b As Double, ByVal y As Double) As Double
        Dim K20 As Double
        ' K0 = Valor provisional de k en cada fila del proceso
        ' h = Paso de variación de k
        ' k = Valor actual de k en cada punto del proceso
        ' k1 = Valor de k que hace que B4=0 = raíz de la ecuacíon
        ' B4 = productoria de la funaciòn
        ' vi = Valor de la función en el intervalo (fila) inicial del proceso
        ' vs = Valor de la funciòn en el intervalo (fila) final del proceso
        Dim k0 As Double, h As Double, k As Double, k1 As Double, B4 As Double
        Dim vi As Double, vs As Double
        Dim j As Double
        ' Variables cortador While
        Dim itera1 As Integer, iteramax As Integer

        Dim e As Double = 0.001

        itera1 = 1
        iteramax = 100
        k0 = 0
        k = e
        h = 1
        If R = 0 Or y = 0 Then
            k1 = 0
        Else
            ' Scans k in steps of e up to about 20, which is 20000 evaluations, comparing each
            ' value against k0. Each sign change is then refined by bisection.
            For j = 1 To 20 / e
                k = k + e
                vi = 2 * y * R * (k0 ^ 2 + 1) ^ 0.5 - k0 * y ^ 2 + b * (R - y)
                vs = 2 * y * R * (k ^ 2 + 1) ^ 0.5 - k * y ^ 2 + b * (R - y)
                If vi * vs < 0 Then
                    Dim ki As Double = k0, ks As Double = k
                    k1 = (ki + ks) / 2
                    vs = 2 * y * R * (ks ^ 2 + 1) ^ 0.5 - ks * y ^ 2 + b * (R - y)
                    B4 = 2 * y * R * (k1 ^ 2 + 1) ^ 0.5 - k1 * y ^ 2 + b * (R - y)
                    While Math.Abs(B4) >= 0.0000000000001 And itera1 < iteramax
                        itera1 = itera1 + 1
                        If vs * B4 > 0 Then
                            ks = k1
                        Else
                            ki = k1
                        End If
                        k1 = (ki + ks) / 2
                        vs = 2 * y * R * (ks ^ 2 + 1) ^ 0.5 - ks * y ^ 2 + b * (R - y)
                        B4 = 2 * y * R * (k1 ^ 2 + 1) ^ 0.5 - k1 * y ^ 2 + b * (R - y)
                    End While
                    ' Later sign changes are tested against the upper end of the last root's
                    ' bracket.
                    k0 = ks
                    If h = 1 Then ' Garantiza que se tome la pendiente mas baja.
                        K20 = k1
                    End If
                    h = h + 1
                End If
            Next

        End If

        If b = 0 Then

            k0 = e
            k = 10
            k1 = (k0 + k) / 2
            vs = 2 * y * R * (k ^ 2 + 1) ^ 0.5 - k * y ^ 2
            B4 = 2 * y * R * (k1 ^ 2 + 1) ^ 0.5 - k1 * y ^ 2

            itera1 = 1 : iteramax = 100
            While Math.Abs(B4) >= e And itera1 < iteramax
                itera1 = itera1 + 1
                If vs * B4 > 0 Then
                    k = k1
                Else
                    k0 = k1
                End If
                k1 = (k0 + k) / 2
                vs = 2 * y * R * (k ^ 2 + 1) ^ 0.5 - k * y ^ 2
                B4 = 2 * y * R * (k1 ^ 2 + 1) ^ 0.5 - k1 * y ^ 2
            End While

        End If
        Return K20
    End Function

End Module
