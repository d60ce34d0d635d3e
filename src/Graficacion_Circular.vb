Module Graficacion_Circular

    ''' <summary>
    ''' Draws the depth-versus-energy curve for diameter D, with the origin moved yce pixels down
    ''' and θ in radians. When y is 0, only the axes are drawn.
    ''' </summary>
    Public Function Graficacion_C(ByVal dibujo As System.Drawing.Graphics, _
                               ByVal y As Double, ByVal g As Double, ByVal Q As Double, ByVal alpha As Double, ByVal Ya As Double, ByVal Yb As Double, ByVal theta As Double, ByVal D As Double, ByVal yce As Integer, ByVal xc As Integer)

        '**************************************************************************************
        '  Descripción: Procedimiento que grafica los ejes cartesianos y los puntos 
        '               de un gráfico Y vs E en un área (areaDibujo) de un formulario
        '  Parámetros:  
        '      dibujo :: Objeto por referencia tipo Graphics con el cual se dibujarán 
        '                las figuras (líneas, elipses, rectángulos, etc).
        '**************************************************************************************

        'Define superficie de dibujo asociada al objeto dibujo.
        'Traslada el origen a la parte central-izquierda

        dibujo.TranslateTransform(0, yce)

        'Dibujar los ejes cartesianos
        'eje X

        dibujo.DrawLine(System.Drawing.Pens.Black, 0, -1, xc, -1)

        'Eje Y
        dibujo.DrawLine(System.Drawing.Pens.Black, 1, 0, 1, yce * (-1))

        Dim n As Double = 50 'número de datos
        Dim Yc(), Ec() As Double
        Dim Yp(), Ep() As Integer
        ReDim Yc(n) 'Redimensiona arreglos de los datos
        ReDim Ec(n)
        ReDim Yp(n)
        ReDim Ep(n)

        Dim M As Double
        Dim etiq As String

        Dim Lapiz_Curva As New System.Drawing.Pen(Drawing.Color.Blue, 3) 'lápiz para curva
        Dim letra As New System.Drawing.Font("Courier New", 8) 'fuente de texto en gráfico

        dibujo.SmoothingMode = Drawing2D.SmoothingMode.HighQuality 'suaviza los bordes

        'Transforma datos(Y,E) en pixeles sobre la superficie de dibujo

        Dim Y1 As Double
        Dim a1 As Double
        Dim b As Double
        Dim D3 As Double
        Dim Xa As Double
        Dim Yat2 As Double
        Dim A As Double
        Dim Ece As Integer
        Dim Ycp As Integer
        Dim Yap As Integer
        Dim Ybp As Integer
        Dim px As Integer

        Y1 = y

        If Y1 <> 0 Then

            'Hace las asignaciones iniciales
            D3 = -(D - 0.001) / n
            ' Depths are stored negative because the drawing Y axis points down. Yc(k) = (k+1)·D3,
            ' so for D=1, D3 is -0.01998 and Yc(49) is -0.999, which stops 0.001 short of a full
            ' pipe.
            Yc(0) = D3
            'Proporciona los datos de tirante, área y energía al vector "Yc(" y al 
            'vector "Ec("

            Ec(0) = Math.Round(Energia_Esp(A_Dy_circulo(D, Math.Abs(Yc(0))), g, Math.Abs(Yc(0)), Q, alpha, theta), 6) / Math.Cos(theta)

            '*********************** Datos vectoriales iniciales *********************************

            For a1 = 1 To n - 1

                If (Math.Abs(Yc(a1)) < Math.Abs(D)) Then
                    'calcula el área
                    Yc(a1) = D3 + Yc(a1 - 1)
                    ' Abs restores the positive depth. Each energy is divided by cos θ. Rows go to
                    ' Es.DataGridView6, which is not cleared here, so repeated calls append more
                    ' rows.
                    A = A_Dy_circulo(D, Math.Abs(Yc(a1)))

                    'Calcula la Energía
                    Ec(a1) = (Energia_Esp(A, g, Math.Abs(Yc(a1)), Q, alpha, theta)) / Math.Cos(theta)
                    ' Añade los datos al DataGridView
                    Es.DataGridView6.Rows.Add(Ec(a1), -Yc(a1))

                End If

            Next a1

            '**************************************************************************************
            'Grafica los datos: Se calculan los factores de escala para transformar los datos
            'del gráfico(Y vs. Ec) a pixeles sobre la superficie de dibujo(Sd). Asimismo, se 
            'debe considerar que el eje "Y" de la superficie de dibujo(Sd) apunta hacia abajo
            'y el eje Y en el gráfico hacia arriba. Se requiere oposición de los signos.
            '*********************************************************************************

            ' Datos iniciales y primera transformación a pixeles
            ' M = 290/|D| pixels per unit, shared by both axes so that E = y stays at 45°. For
            ' D=2, M is 145.
            Xa = D

            A = A_Dy_circulo(D, Math.Abs(Y1))
            Yat2 = Energia_Esp(A, g, Math.Abs(Y1), Q, alpha, theta) / Math.Cos(theta)
            ' Energy at the given depth y, divided by cos θ like the curve points.

            'Cálculo de los factores de escala y de corrección para las superficie de dibujo
            M = 290 / Math.Abs(Xa) 'Factor de escala para dibujo sobre eje X

            'Transforma la primera pareja de puntos a pixeles sobre la superficie de dibujo
            Yp(0) = M * Yc(0) 'Transformación vectorial
            ' Point 0 must be converted before the loop, because each segment starts from the
            ' previous point. The pixel arrays are Integer, so values are rounded.
            Ep(0) = M * Ec(0) 'Transformación vectorial

            'Traza los demás puntos
            For b = 1 To n - 1

                If (Math.Abs(Yp(b)) < Math.Abs(D * (M))) Then
                    'Transforma la pareja de puntos a pixeles sobre la superficie de dibujo
                    Yp(b) = (M * Yc(b))
                    'Transforma los datos a pixeles
                    Ep(b) = M * Ec(b) 'Transformación vectorial
                    'Traza los segmentos de casi-curva
                    dibujo.DrawLine(Lapiz_Curva, Ep(b - 1), Yp(b - 1), Ep(b), Yp(b))
                End If

            Next b

            ' Ece and Ycp are the energy and the depth at y, in whole pixels.
            Ece = Yat2 * M
            Ycp = Y1 * M

            ' Grafica la recta E(yc), corresponde a la ecuación E=yc
            dibujo.DrawLine(System.Drawing.Pens.Magenta, 0, 0, 300, -300)

            'línea punteada vertical
            For px = 0 To -Ycp Step -10
                ' Dashes 5 px long, one every 10 px.
                dibujo.DrawLine(System.Drawing.Pens.Green, Ece, px, Ece, px + 5)
            Next

            'línea punteada horizontal
            For px = 0 To Ece Step 10
                dibujo.DrawLine(System.Drawing.Pens.Green, px, -Ycp, px + 5, -Ycp)
            Next

            'recta vertical entre Ya y Yb
            If Yb <> 0 Then
                ' Overwrites Ece with the energy at Yb, so the dashed lines must be drawn before
                ' this step. The red line spans depths Ya to Yb at that energy.
                Yat2 = Math.Round(Energia_Esp(A_Dy_circulo(D, Yb), g, Yb, Q, alpha, theta), 6) / Math.Cos(theta)
                Ece = Yat2 * M
                Yap = Ya * M
                Ybp = Yb * M
                dibujo.DrawLine(System.Drawing.Pens.Red, Ece, -Yap, Ece, -Ybp)
            End If

            'graduación del eje x
            etiq = 0 'etiqueta inicial de eje X
            ' px is Integer, so the step M, one energy unit like the curve's, is rounded to whole
            ' pixels. Labels count 0, 1, 2.
            For px = 0 To xc Step M
                dibujo.DrawLine(System.Drawing.Pens.Blue, px, 0, px, -5)    'muescas en X
                dibujo.DrawString(etiq, letra, System.Drawing.Brushes.Black, px - 5, -18) 'valores en X
                etiq = CStr(CDbl(etiq) + 1) 'incrementa etiqueta
            Next

            'graduación del eje Y
            etiq = 0 'etiqueta inicial de eje Y

            For px = 0 To -yce Step -M
                dibujo.DrawLine(System.Drawing.Pens.Blue, 0, px, 5, px) 'muescas en Y
                dibujo.DrawString(etiq, letra, System.Drawing.Brushes.Black, 5, px - 5) 'valores en Y
                etiq = CStr(CDbl(etiq) + 1) 'incrementa etiqueta
            Next


        End If

        Lapiz_Curva.Dispose() : letra.Dispose()
        ' Returns the same object with the yce translation still applied.
        Return dibujo

    End Function


End Module
