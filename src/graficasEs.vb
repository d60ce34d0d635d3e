Imports System.Drawing.Drawing2D

''' <summary>
''' Plots the point table of the tab selected on Es and, while the left button is held, draws a red
''' crosshair and shows its coordinates.
''' </summary>
Public Class graficasEs
    '---------------------------Creando instancia---------------------------
    Dim matriz As Matrix
    Dim calidad As SmoothingMode
    '----------------------------------------------
    Dim x1, y1, x2, y2, y11, y22, x11, x22 As Integer
    Dim botonPulsado As Boolean

    Private Sub graficasEs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----------------------Mejora calidad gráfica-----------------
        calidad = SmoothingMode.HighQuality
    End Sub

    Private Sub ciFuncion_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ciFuncion.Paint
        Dim i As Int32
        Dim dColoreado As Drawing.Graphics = e.Graphics
        '-----------------------------Creando matriz, escala y limpiando----------------
        dColoreado.Clear(ciFuncion.BackColor)
        '--------------------------------------------------
        '-------------------Datos de la curva------------------
        Dim xi, yi, x(), Yp(), Xmax, Xmin, Ymax, Ymin As Single

        Dim final As Integer
        '---------------------Llenando la tabla de la sección trapecial-----------------------
        '----------------------------------------------------------------------------
        If Es.TabControl1.SelectedTab Is Es.Trapecial Then
            '---------------Llenando la tabla de la sección trapecial-----------------------
            For Each fila In Es.DataGridView5.Rows
                ' Each row grows both arrays by one, so x and Yp always stay the same length.
                ReDim Preserve x(i)
                ReDim Preserve Yp(i)
                x(i) = fila.Cells(0).Value
                Yp(i) = fila.Cells(1).Value
                i = i + 1
            Next
            ReDim Preserve x(i - 1)
            ReDim Preserve Yp(i - 1)
            final = x.Length - 1
            '--------------Ordenando los puntos---------------
            For i = 1 To final - 2
                ' Moves every entry, the last one included, down three places, dropping the first
                ' three rows; the last three slots keep their old values.
                x(i - 1) = x(i + 2)
                Yp(i - 1) = Yp(i + 2)
            Next
            i = final + 1
            '----------------------------------------------
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage2 Then
            '---------------Llenando la tabla de la sección circular-----------------------
            For Each fila In Es.DataGridView6.Rows
                ReDim Preserve x(i)
                ReDim Preserve Yp(i)
                x(i) = fila.Cells(0).Value
                Yp(i) = fila.Cells(1).Value
                i = i + 1
            Next
            '--------------------------------------------------------------------------
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage1 Then
            '----------------Llenando la tabla de la sección parabólica----------------
            For Each fila In Es.DataGridView7.Rows
                ReDim Preserve x(i)
                ReDim Preserve Yp(i)
                x(i) = fila.Cells(0).Value
                Yp(i) = fila.Cells(1).Value
                i = i + 1
            Next
            '--------------------------------------------------------------------------
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage3 Then
            '----------------Llenando la tabla de la sección de herradura--------------------
            For Each fila In Es.DataGridView8.Rows
                ReDim Preserve x(i)
                ReDim Preserve Yp(i)
                x(i) = fila.Cells(0).Value
                Yp(i) = fila.Cells(1).Value
                i = i + 1
            Next
            '--------------------------------------------------------------------------
        End If
        '-------------------------------------------------------------------------

        ReDim Preserve x(i - 4)
        ' Keeps the first i - 3 entries, i being the row count; after the Trapecial shift these are
        ' the rows from the fourth on. With fewer than four entries, x(0) below or this ReDim
        ' throws.
        ReDim Preserve Yp(i - 4)
        final = x.Length - 1
        '--------------------------------------------------
        i = 1
        '------------------------Buscando el valor mínimo de X para graficar en diferentes casos-------------------------
        If Es.TabControl1.SelectedTab Is Es.Trapecial Then
            ' Val returns 0 when the text does not start with a number, so an empty box puts Xmin
            ' at 0.
            Xmin = Val(Es.TextBox9.Text)
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage2 Then
            Xmin = Val(Es.TextBox16.Text)
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage1 Then
            Xmin = Val(Es.TextBox23.Text)
        ElseIf Es.TabControl1.SelectedTab Is Es.TabPage3 Then
            Xmin = Val(Es.TextBox30.Text)
        End If
        '-----------------------------------------------------------------------------------------------------------------
        ' E falls from the shallowest row and rises again on the deep ones, so Xmax is searched.
        Xmax = x(0)
        For i = 1 To final
            Xmax = Math.Max(Xmax, x(i))
        Next
        ' The depths ascend, so their bounds are the array ends.
        Ymin = Yp(0)
        Ymax = Yp(Yp.Length - 1)
        matriz = New Matrix
        ' Translate is prepended, so points shift first and then scale: (Xmin, Ymax) lands at (0,
        ' 0) and (Xmax, Ymin) at (Width - 5, Height - 5). With Width 527, Xmin 0 and Xmax 2, the x
        ' factor is 522 / 2 = 261 pixels per unit. The negative y factor puts larger Y higher.
        matriz.Scale((ciFuncion.Width - 5) / (Xmax - Xmin), -(ciFuncion.Height - 5) / (Ymax - Ymin))
        matriz.Translate(-Xmin, -Ymax)

        '------------------------Se crea las tres rutas-----------------------
        Dim path As New GraphicsPath
        Dim path1 As New GraphicsPath
        Dim path2 As New GraphicsPath
        '----------------------------------------------

        Dim pincel As New Pen(Color.Black, 1.0F)
        xi = x(0)
        yi = Yp(0)
        '------------------------Crear puntos de paro----------------
        For i = 1 To final
            path2.AddLine(x(i - 1), Yp(i - 1), x(i), Yp(i))
        Next
        '------------------------------------------------------------
        dColoreado.SmoothingMode = calidad
        ' Transforming the paths instead of the Graphics keeps the pen one pixel wide instead of
        ' scaling it into data units.
        path.Transform(matriz)
        dColoreado.DrawPath(pincel, path)
        path1.Transform(matriz)
        dColoreado.DrawPath(pincel, path1)
        pincel.Color = Color.Blue
        path2.Transform(matriz)
        dColoreado.DrawPath(pincel, path2)

        If botonPulsado Then
            dColoreado.DrawLine(Pens.Red, x1, y1, x2, y2)
            dColoreado.DrawLine(Pens.Red, x11, y11, x22, y22)
            ' Inverse of matriz: with the numbers above, x1 = 261 gives Xg = 0 + 261 * 2 / 522 =
            ' 1.
            Dim Xg As Single = Xmin + x1 * (Xmax - Xmin) / (ciFuncion.Width - 5)
            Dim Yg As Single = Ymax + y11 * (Ymin - Ymax) / (ciFuncion.Height - 5)
            ctCoordX.Text = String.Format("{0:F4}", Xg)
            ctCoordY.Text = String.Format("{0:F4}", Yg)
        End If
        pincel.Dispose() : path.Dispose() : path1.Dispose() : path2.Dispose() : matriz.Dispose()
    End Sub

    ''' <summary>
    ''' The scale depends on the box size, so the whole box must be repainted after a resize.
    ''' </summary>
    Private Sub ciFuncion_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ciFuncion.SizeChanged
        ciFuncion.Invalidate()
    End Sub

    Private Sub ciFuncion_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ciFuncion.MouseMove
        ' Only a left-button drag moves the crosshair. It sets a vertical line at e.X and a
        ' horizontal one at e.Y, both spanning the box, and Paint reads these fields.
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

    Private Sub ciFuncion_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ciFuncion.MouseUp
        ' Releasing any button hides the crosshair on the next paint and blanks the coordinates.
        botonPulsado = False
        ciFuncion.Invalidate()
        ctCoordX.Text = ""
        ctCoordY.Text = ""
    End Sub
End Class
