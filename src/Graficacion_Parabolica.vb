' Plots the specific-energy curve of a parabolic section with coefficient K on the given Graphics,
' with energy horizontal and depth rising upward, and writes the same energy-depth pairs to
' DataGridView7 of form Es. A hundred and one depths, spaced by a fifteenth of the input depth y,
' are turned into areas by Parabola_A_yK and into energies by Energia_especifica over cos theta.
' The curve is scaled from its deepest point. Then y is marked, Ya and Yb are joined at the energy
' of Yb, and unit ticks are drawn.
Imports System.Drawing.Drawing2D
Module Graficacion_Parabolica
    Public Function Graficacion_P(dibujo As Graphics, y As Double, g As Double, Q As Double, alpha As Double, Ya As Double, Yb As Double, theta As Double, K As Double, yce As Integer, xc As Integer)
        dibujo.TranslateTransform(0, yce)

        dibujo.DrawLine(Pens.Black, 0, -1, xc, -1) 'Geometria
        dibujo.DrawLine(Pens.Black, 1, 0, 1, yce * -1) 'Geometria

        Const I As Double = 100 'Pasos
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
        ' A zero depth would give a zero step and a zero scale range, so only the axes are drawn.
        If yc = 0 Then Return dibujo

        ' For y = 1.5 the step is -0.1, so x(index) is -0.1 times (index+1) and the deepest
        ' plotted depth is 10.1, about 6.7 times y.
        x(0) = -yc / 15 'Calcula el intervalo
        E(0) = Math.Round(Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(Math.Abs(x(0)), K), g, Math.Abs(x(0)), Q, alpha, theta), 6) / Math.Cos(theta)

        For index = 1 To I
            x(index) = x(0) + x(index - 1) 'Aumenta "x" en cada "I" para crear la tabla 
            A1 = Parabola_A_yK.A_yk_parabola(Math.Abs(x(index)), K)
            E(index) = Energia_especifica.Energia_Esp(A1, g, Math.Abs(x(index)), Q, alpha, theta) / Math.Cos(theta)
            My.Forms.Es.DataGridView7.Rows.Add(E(index), -x(index))
        Next

        Ys = x(0)
        ytic = x(I)
        A1 = Parabola_A_yK.A_yk_parabola(Math.Abs(yc), K)
        E1 = Energia_especifica.Energia_Esp(A1, g, Math.Abs(yc), Q, alpha, theta) / Math.Cos(theta)
        ' The deepest point maps to 260 pixels. For y = 1.5 that is 260/10.1, about 25.7 pixels
        ' per unit on both axes.
        M = 260 / Math.Abs(ytic)

        Dx1(0) = M * x(0)
        DY1(0) = M * E(0)

        For index = 1 To I

            Dx1(index) = M * x(index)
            DY1(index) = M * E(index)
            dibujo.DrawLine(Lapiz, DY1(index - 1), Dx1(index - 1), DY1(index), Dx1(index))

        Next

        E0 = E1 * M
        ycero = yc * M
        dibujo.DrawLine(Pens.Magenta, 0, 0, 300, -300) 'Eje Y

        For x1 = 0 To -ycero Step -10
            dibujo.DrawLine(Pens.Green, E0, x1, E0, x1 + 5) ' Dibuja la recta para resaltar el punto
        Next

        For x1 = 0 To E0 Step 10
            dibujo.DrawLine(Pens.Green, x1, -ycero, x1 + 5, -ycero) ' Dibuja la recta para resaltar el punto
        Next

        If Yb <> 0 Then
            E1 = Math.Round(Energia_especifica.Energia_Esp(Parabola_A_yK.A_yk_parabola(Yb, K), g, Yb, Q, alpha, theta), 6) / Math.Cos(theta)
            E0 = E1 * M
            YA1 = Ya * M
            YB1 = Yb * M
            ' Both alternate depths share one energy, so they are joined by a vertical segment at
            ' the energy of Yb.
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
