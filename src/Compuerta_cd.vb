''' <summary>
''' Returns a gate discharge coefficient from depths y1, y3 and opening a, choosing free or
''' submerged discharge, and as a side effect writes Cc, Cd/Cc, an image and a label onto the
''' Compuertas_y_orificios form.
''' </summary>
Module Compuerta_cd
    Public Function cd_compuerta(y1 As Double, y3 As Double, a As Double) As Double
        Dim Cc, sigma, angulo, Cd0, r As Double
        Dim f As Double
        Dim Pi As Double
        Dim Cd As Double
        Pi = 0
        Dim l As Boolean = Pi / a > 2.35
        If l Then
            Cc = 0.99
        Else
            Cc = 0.51 + 0.1 * (23.04 - (2 * Pi / a - 4.69) ^ 2) ^ 0.5
        End If
        Cd0 = Cc / (1 + Cc * a / y1) ^ 0.5
        ' Discharge is free when y3/a is below Cc/2·(√(1+16(y1/(a·Cc)−1))−1); otherwise the
        ' submerged branch multiplies Cd0 by the factor f.
        l = y3 / a < Cc / 2 * ((1 + 16 * (y1 / (a * Cc) - 1)) ^ 0.5 - 1)
        If l Then
            Cd = Cd0
            Compuertas_y_orificios.PictureBox1.Image = Compuertas_y_orificios.ImageList1.Images(0)
            Compuertas_y_orificios.Label13.Text = "Tipo de descarga: Libre"
        Else

            r = a * Cc / y1
            sigma = a * Cc / y3
            angulo = (2 * r * (1 - sigma)) / (1 - r ^ 2)
            f = ((1 - angulo - ((angulo - 1) ^ 2 + r ^ 2 / sigma ^ 2 - 1) ^ 0.5) / (1 - r)) ^ 0.5
            Cd = Cd0 * f
            Compuertas_y_orificios.PictureBox1.Image = Compuertas_y_orificios.ImageList1.Images(1)
            Compuertas_y_orificios.Label13.Text = "Tipo de descarga: Ahogada"
        End If

        ' Only the displayed values are rounded to four places; the returned Cd is not rounded.
        Compuertas_y_orificios.TextBox7.Text = Math.Round(Cc, 4)
        Compuertas_y_orificios.TextBox8.Text = Math.Round(Cd / Cc, 4)

        Return Cd
    End Function
End Module
