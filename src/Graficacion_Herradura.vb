' Draws the specific-energy curve of a horseshoe section of diameter D on the given Graphics, with
' energy across and depth upward, and adds the same energy-depth pairs to DataGridView8 of form
' Es. Fifty depths from near zero to just under D each get an area from herradura_A_Dy and an
' energy from Energia_especifica divided by cos theta. These values are then scaled to pixels. The
' depth y is marked with green dashed guides, a red segment joins Ya and Yb at the energy of Yb,
' and both axes get unit ticks. The Graphics is returned still carrying the translation.
Imports System.Drawing.Drawing2D
Module Graficacion_Herradura
    Public Function Graficacion_H(dibujo As Graphics, y As Double, g As Double, Q As Double, alpha As Double, Ya As Double, Yb As Double, theta As Double, D As Double, yce As Integer, xc As Integer)
        ' Moves the origin down yce pixels, so depths are drawn with negative y to rise from the
        ' bottom edge.
        dibujo.TranslateTransform(0, yce)

        dibujo.DrawLine(Pens.Black, 0, -1, xc, -1) 'Geometria
        dibujo.DrawLine(Pens.Black, 1, 0, 1, yce * -1) 'Geometria

        Const I As Double = 50 'Pasos
        Dim x(I) As Double 'Define el arreglo de x
        Dim A1, E(I), Ys, E1 As Double 'Declara variables
        Dim E0 As Integer

        Dim x1 As Integer
        Dim M As Double
        Dim etiq As String
        Dim Lapiz As Pen = New Pen(Color.Blue, 3)
        Dim Fuente As Font = New Font("Courier New", 8)
        Dim index As Integer
        Dim Dx1(I) As Integer 'Define el tamaño del arreglo
        Dim DY1(I) As Integer
        Dim yc, ytic As Double
        Dim ycero, YA1, YB1 As Integer


        dibujo.SmoothingMode = SmoothingMode.HighQuality

        yc = y
        If yc = 0 Then Return dibujo
        ' The step is a fiftieth of D less 0.001, and it is negative so depths plot upward. For D
        ' = 2 it is -0.03998, and x(index) equals (index+1) steps, ending at -1.999 for index 49.
        x(0) = -(D - 0.001) / I
        E(0) = Math.Round(Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, Math.Abs(x(0))), g, Math.Abs(x(0)), Q, alpha, theta), 6) / Math.Cos(theta)
        For index = 1 To I - 1
            If Math.Abs(x(index)) < Math.Abs(D) Then
                x(index) = x(0) + x(index - 1)
                A1 = herradura_A_Dy.A_Dy_herradura(D, Math.Abs(x(index)))
                E(index) = Energia_especifica.Energia_Esp(A1, g, Math.Abs(x(index)), Q, alpha, theta) / Math.Cos(theta)
                My.Forms.Es.DataGridView8.Rows.Add(E(index), -x(index))
            End If
        Next

        Ys = x(0)
        ytic = D
        A1 = herradura_A_Dy.A_Dy_herradura(D, Math.Abs(yc))
        E1 = Energia_especifica.Energia_Esp(A1, g, Math.Abs(yc), Q, alpha, theta) / Math.Cos(theta)
        ' Pixels per unit, set so the full diameter spans 290 pixels. Energy uses the same M, so
        ' both axes share one unit.
        M = 290 / Math.Abs(ytic)

        Dx1(0) = M * x(0)
        DY1(0) = M * E(0)

        For index = 1 To I - 1
            If Math.Abs(Dx1(index)) < Math.Abs(D * M) Then
                Dx1(index) = M * x(index)
                DY1(index) = M * E(index)
                dibujo.DrawLine(Lapiz, DY1(index - 1), Dx1(index - 1), DY1(index), Dx1(index))
            End If
        Next

        E0 = E1 * M
        ycero = yc * M
        ' With equal scales on both axes, this 45-degree line is where energy equals depth.
        dibujo.DrawLine(Pens.Magenta, 0, 0, 300, -300) 'Eje Y

        For x1 = 0 To -ycero Step -10
            dibujo.DrawLine(Pens.Green, E0, x1, E0, x1 + 5) ' Dibuja la recta para resaltar el punto
        Next

        For x1 = 0 To E0 Step 10
            dibujo.DrawLine(Pens.Green, x1, -ycero, x1 + 5, -ycero) ' Dibuja la recta para resaltar el punto
        Next

        If Yb <> 0 Then
            E1 = Math.Round(Energia_especifica.Energia_Esp(herradura_A_Dy.A_Dy_herradura(D, Yb), g, Yb, Q, alpha, theta), 6) / Math.Cos(theta)
            E0 = E1 * M
            YA1 = Ya * M
            YB1 = Yb * M
            dibujo.DrawLine(Pens.Red, E0, -YA1, E0, -YB1)

        End If

        etiq = 0
        For index = 0 To xc Step M
            dibujo.DrawLine(Pens.Blue, index, 0, index, -5)
            dibujo.DrawString(etiq, Fuente, Brushes.Black, index - 5, -18)
            etiq = etiq + 1
        Next

        etiq = 0
        For index = 0 To -yce Step -M
            dibujo.DrawLine(Pens.Blue, 0, index, 5, index)
            dibujo.DrawString(etiq, Fuente, Brushes.Black, 5, index - 5)
            etiq = etiq + 1
        Next

        Lapiz.Dispose() : Fuente.Dispose()
        Return dibujo
    End Function
End Module
