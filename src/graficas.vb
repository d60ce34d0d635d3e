Option Explicit On
Public Class graficas

    Private matriz As Drawing2D.Matrix          ' Variables Globales
    Private calidad As Drawing2D.SmoothingMode
    Private x1, y1, x2, y2, y11, y22, x11, x22 As Integer
    Private botonPulsado As Boolean

    '_____________________________________________________________________________graficas_Load Variable de calidad de la gráfica 
    Private Sub graficas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        calidad = Drawing2D.SmoothingMode.HighQuality
    End Sub

    '__________________________________________________________________________________________________ciFuncion_Paint
    '   Realiza la gráfica de la función que previamente ha sido llenada en la tabla de datos. 
    '
    Private Sub ciFuncion_Paint(sender As Object, e As PaintEventArgs) Handles ciFuncion.Paint
        Dim ene, i As Integer
        Dim x(), y() As Single
        Dim xMax, xMin, yMax, yMin As Single        'Limites fisicos de la función
        Dim xMedio As Single
        Dim yMedio As Single
        Dim g As Graphics = e.Graphics
        Dim lateral, ptoMin, tresL As Drawing2D.GraphicsPath
        Dim lapiz As Pen

        g.Clear(ciFuncion.BackColor)
        If FGV.TabControl1.SelectedTab Is FGV.TabPage1 Then
            ' Datos is Object, so Cells is resolved late-bound.
            For Each Datos As Object In FGV.DataGridView1.Rows
                ReDim Preserve x(ene), y(ene)
                x(ene) = CSng(Datos.Cells(0).Value)
                y(ene) = CSng(Datos.Cells(1).Value)
                ene = ene + 1
            Next
        ElseIf FGV.TabControl1.SelectedTab Is FGV.TabPage2 Then
            For Each Datos As Object In FGV.DataGridView2.Rows
                ReDim Preserve x(ene), y(ene)
                x(ene) = CSng(Datos.Cells(0).Value)
                y(ene) = CSng(Datos.Cells(1).Value)
                ene = ene + 1
            Next
        ElseIf FGV.TabControl1.SelectedTab Is FGV.TabPage3 Then
            For Each Datos As Object In FGV.DataGridView3.Rows
                ReDim Preserve x(ene), y(ene)
                x(ene) = CSng(Datos.Cells(0).Value)
                y(ene) = CSng(Datos.Cells(1).Value)
                ene = ene + 1
            Next
        ElseIf FGV.TabControl1.SelectedTab Is FGV.TabPage4 Then
            For Each Datos As Object In FGV.DataGridView4.Rows
                ReDim Preserve x(ene), y(ene)
                x(ene) = CSng(Datos.Cells(0).Value)
                y(ene) = CSng(Datos.Cells(1).Value)
                ene = ene + 1
            Next
        End If
        ' FEV rows are appended after any FGV rows, because ene is not reset.
        If FEV.TabControl1.SelectedTab Is FEV.TabPage1 Then
            For Each Datos As Object In FEV.DataGridView1.Rows
                ReDim Preserve x(ene), y(ene)
                x(ene) = CSng(Datos.Cells(0).Value)
                y(ene) = CSng(Datos.Cells(1).Value)
                ene = ene + 1
            Next
        End If

        ' Keeps the first ene-3 collected values and drops the last three; with 10 rows read,
        ' indexes 0..6 remain. Fewer than 6 rows leave no segment to draw.
        If ene < 6 Then Exit Sub
        ReDim Preserve x(ene - 4), y(ene - 4)
        ene = 1
        i = x.Length - 1
        ' Shifts every value one place toward the start, so the first collected value is
        ' overwritten and the next ReDim drops the duplicated tail.
        For ene = 1 To i                        ' Recorre los valores una posición hacia el inicio
            x(ene - 1) = x(ene)
            y(ene - 1) = y(ene)
        Next
        ReDim Preserve x(i - 1), y(i - 1)
        ene = 1
        i = x.Length - 1
        ' Limits start from the first and last points and widen to any point beyond them.
        If (x(0) > x(i)) Then                   ' Asigna valores a las variables de xMin, xMax, yMin y yMax
            xMax = x(0)
            xMin = x(i)
        Else
            xMax = x(i)
            xMin = x(0)
        End If
        If (y(0) > y(i)) Then
            yMax = y(0)
            yMin = y(i)
        Else
            yMax = y(i)
            yMin = y(0)
        End If
        For ene = 0 To i
            xMax = Math.Max(xMax, x(ene)) : xMin = Math.Min(xMin, x(ene))
            yMax = Math.Max(yMax, y(ene)) : yMin = Math.Min(yMin, y(ene))
        Next

        ' matriz de transformacion
        matriz = New Drawing2D.Matrix()
        ' Translate is prepended, so it runs before Scale: (xMin, yMax) maps to pixel (0, 0) and
        ' (xMax, yMin) to (Width-5, Height-5). The negative Y factor puts larger y higher.
        matriz.Scale((ciFuncion.Width - 5) / (xMax - xMin), -(ciFuncion.Height - 5) / (yMax - yMin))
        matriz.Translate(-xMin, -yMax)

        lateral = New Drawing2D.GraphicsPath    ' Asigna la propiedad inicial
        ptoMin = New Drawing2D.GraphicsPath     ' Asigna la propiedad de punto minimo
        tresL = New Drawing2D.GraphicsPath      ' Trazo de la curva de la grafica
        lapiz = New Pen(Color.Black, 1)

        xMedio = x(0)
        yMedio = y(0)

        For ene = 1 To i                        ' Dibuja la curva de la función
            tresL.AddLine(x(ene - 1), y(ene - 1), x(ene), y(ene))
        Next

        g.SmoothingMode = calidad

        lateral.Transform(matriz)               ' Se usa la matrix original, 
        g.DrawPath(lapiz, lateral)              ' donde "g" es el Graphics

        ptoMin.Transform(matriz)
        g.DrawPath(lapiz, ptoMin)

        lapiz.Color = Color.Blue
        tresL.Transform(matriz)
        g.DrawPath(lapiz, tresL)

        ' The red lines use raw pixel coordinates because the matrix is applied to the paths, not
        ' to g.
        If botonPulsado Then
            g.DrawLine(Pens.Red, x1, y1, x2, y2)
            g.DrawLine(Pens.Red, x11, y11, x22, y22)
            ' Inverts the matrix for the pointer pixel; with Width 527, xMin 0, xMax 10 and x1
            ' 261, this gives 0 + 261*10/522 = 5.0.
            Dim coordX = xMin + (x1 * (xMax - xMin) / (ciFuncion.Width - 5))
            Dim coordY = yMax + (y11 * (yMin - yMax) / (ciFuncion.Height - 5))
            ctCoordX.Text = String.Format("{0:F4}", coordX)
            ctCoordY.Text = String.Format("{0:F4}", coordY)
        End If
        lapiz.Dispose() : lateral.Dispose() : ptoMin.Dispose() : tresL.Dispose() : matriz.Dispose()
    End Sub


    '_____________________________________________________________________________ciFuncion_SizeChanged para generar la gráfica
    '
    Private Sub ciFuncion_SizeChanged(sender As Object, e As EventArgs) Handles ciFuncion.SizeChanged
        ' The scale depends on the box size, so a resize must redraw.
        ciFuncion.Invalidate()
    End Sub

    '_____________________________________________________________________________ciFuncion_MouseMove
    '
    Private Sub ciFuncion_MouseMove(sender As Object, e As MouseEventArgs) Handles ciFuncion.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            botonPulsado = True
            x1 = e.X
            y1 = 0
            x2 = e.X
            y2 = ciFuncion.Height
            y11 = e.Y
            x11 = 0
            y22 = e.Y
            x22 = ciFuncion.Width
            ciFuncion.Invalidate()
        End If
    End Sub

    '_____________________________________________________________________________ciFuncion_MouseUp
    '
    Private Sub ciFuncion_MouseUp(sender As Object, e As MouseEventArgs) Handles ciFuncion.MouseUp
        botonPulsado = False
        ciFuncion.Invalidate()

        ' Paint runs after this handler with botonPulsado False, so the boxes stay empty until the
        ' next drag.
        ctCoordX.Text = ""
        ctCoordY.Text = ""
    End Sub

End Class
