' Draws a computed profile onto the supplied Graphics as a blue polyline, with a black line for
' the bed dropping at slope S. Extents come only from the first and last points. Coordinates are
' scaled to pixels, rounded into Integer arrays and drawn from a shifted origin.
Option Strict Off

Imports System.Math
Imports System.Drawing.Drawing2D
#Region "Graf_perfil"

Module Graficar

    Function Graf_perfil(ByRef X() As Double, ByRef Y() As Double, S As Double, dibujo As System.Drawing.Graphics, xce As Integer, yce As Integer)
        ' hay 2 tipos de graficas, las que los tirantes decrecen y aumentan

        Dim nx As Double = X.Length - 1
        Dim xma, xmi As Double
        Dim ymi, yma As Double

        If X(0) > X(nx) Then
            xma = X(0)
            xmi = X(nx)
        Else
            xma = X(nx)
            xmi = X(0)
        End If

        If Y(0) > Y(nx) Then
            yma = Y(0)
            ymi = Y(nx)
        Else
            yma = Y(nx)
            ymi = Y(0)
        End If
        Dim L1 As Double = Abs(xma - xmi)
        Dim L2 As Double = Abs(yma - ymi)

        Dim esca, esca2 As Double
        Dim p As Integer
        Dim Xc(), Yc() As Integer
        Dim H As Double
        Dim H1 As Integer

        Dim lapiz As Pen = New Pen(Color.Blue, 2)
        Dim lapiz2 As Pen = New Pen(Color.Black, 1)
        ReDim Xc(nx)
        ReDim Yc(nx)

        Dim fuente As New Font("Courier New", 8)

        dibujo.SmoothingMode = SmoothingMode.HighQuality


        H = -X(nx) * S

        ' The origin goes two thirds down the height, at the left edge for a positive end distance
        ' and the right edge for a negative one; an end distance of 0 shifts nothing. The shift
        ' stays on dibujo after return.
        If X(nx) > 0 Then
            dibujo.TranslateTransform(0, 2 * yce / 3)
        ElseIf X(nx) < 0 Then
            dibujo.TranslateTransform(xce, 2 * yce / 3)
        End If

        ' The scale is negative so that larger values draw upward. With yce = 450, yma = 1.0 and H
        ' = −0.5, the 120 px left below the origin gives −80 px per unit.
        esca2 = -(Abs(yce - 2 * yce / 3 - 30) / (Abs(yma - H)))
        ' Pixels per unit length; for example, width 620 with L1 = 150 gives 4. Both scales are
        ' Double, so the profile spans the width less 20 px and the lower third less 30 px.
        esca = Abs(xce - 20) / L1
        H1 = esca * L1 / 10

        If esca <> 0 Then
            Xc(0) = esca * X(0)
            Yc(0) = esca2 * Y(0)
            For i = 1 To nx
                Xc(i) = esca * X(i)
                Yc(i) = esca2 * Y(i)
                dibujo.DrawLine(lapiz, Xc(i - 1), Yc(i - 1), Xc(i), Yc(i))
            Next
        Else
            If esca = 0 Then
                esca = L1 / Abs(xce - 20)
                H1 = L1 / 10 / esca
                Xc(0) = X(0) / esca
                Yc(0) = esca2 * Y(0)
                For i = 1 To nx
                    Xc(i) = X(i) / esca
                    Yc(i) = esca2 * Y(i)
                    dibujo.DrawLine(lapiz, Xc(i - 1), Yc(i - 1), Xc(i), Yc(i))
                Next
            End If

        End If

        ' p is the bed drop H = −X(nx)·S in pixels, so the bed line runs from the origin height
        ' down to p.
        p = H * esca2

        dibujo.DrawLine(lapiz2, Xc(0), 0, Xc(nx), p)
        lapiz.Dispose() : lapiz2.Dispose() : fuente.Dispose()

        Return dibujo
    End Function

End Module

#End Region
