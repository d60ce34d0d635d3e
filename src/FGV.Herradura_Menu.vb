' Runs the Herradura tab of the gradually varied flow form and the menu commands shared by every
' tab. Calcular reads the shared fields Q, S, n, D, alpha and g, which this file uses but never
' sets. It finds the critical and normal depths, names the regime and profile, and picks the
' marching direction and step. It then passes everything to FGV_dy_Herradura or FGV_dx_Herradura,
' which fill DataGridView4 and draw on PictureBox15. The normal-depth preview reads the yc left by
' the last Calcular, and Guardar and Abrir write and read one fixed line layout.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Public Class FGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the normal depth as soon as the user enters its box, without computing the profile.
    ''' </summary>
    Private Sub TextBox46_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.Enter

        ' Setting False and then True always leaves RadioButton19 checked and raises its
        ' CheckedChanged even when it was already checked, so entering this box switches the final
        ' condition to normal depth.
        RadioButton19.Checked = False
        RadioButton19.Checked = True

        ' kn is computed before the slope is checked; in Double arithmetic S = 0 or S < 0 gives a
        ' non-finite value instead of an exception, and those branches never use it.
        kn = Q * n / S ^ 0.5

        If S = 0 Then
            TextBox46.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox46.Text = "No existe"
        Else
            ' yc here is whatever the last Calcular left, so before the first run the preview uses
            ' the field's initial value; with neither option checked, y keeps its previous value.
            If RadioButton16.Checked = True Then
                y = yc
            ElseIf RadioButton17.Checked = True Then
                y = Val(TextBox43.Text)
            End If

            ' The depth threshold picks which normal-depth solver is tried first; with no root
            ' there (-2) the lower one is used. It must match Button4_Click, or the preview and
            ' the solve will disagree.
            If y <= 0.938181216161 * D Then
                yn = Herradura_TN(D, kn)
                TextBox46.Text = Math.Round(yn, 4)
            Else
                yn = Herradura_sup_TN(D, kn)
                If yn = -2 Then yn = Herradura_TN(D, kn)
                TextBox46.Text = Math.Round(yn, 4)
            End If
        End If

    End Sub

    Private Sub TextBox45_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.Enter

        ' Entering the length box selects RadioButton18, the mode that marches a given distance L
        ' instead of marching to a final depth.
        RadioButton18.Checked = False
        RadioButton18.Checked = True

    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged

        ' L follows every keystroke; Button4_Click reads TextBox45 again before choosing the step
        ' size, since the other tabs share L.
        L = Val(TextBox45.Text)

    End Sub

    REM RESOLVER



    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The plot window from an earlier run is closed first and is shown again only when a curve
        ' is produced.
        graficas.Close()
        ' theta is the bed angle for slope S; e.g. S = 0.001 gives theta ≈ 0.001 rad and cos theta
        ' ≈ 1.
        theta = Math.Atan(S)
        ' kc gathers the known terms of the critical-flow condition, alpha·Q²/(g·cos theta), and
        ' Herradura_TC returns the depth yc whose section matches it.
        kc = alpha * Q ^ 2 / (g * Cos(theta))

        yc = Herradura_TC(D, kc)
        TextBox42.Text = Math.Round(yc, 4)

        ' Sc is Manning's equation solved for slope using the area and hydraulic radius at yc,
        ' (Q·n/(A·R^(2/3)))², rounded to 6 decimals; it is only reported by Guardar.
        Sc = Math.Round((Q / A_Dy_herradura(D, yc) * n / R_Dy_herradura(D, yc) ^ 0.6666666666666666) ^ 2, 6)


        ' RadioButton16 starts the profile at critical depth and RadioButton17 at the depth typed
        ' in TextBox43; with neither checked, y keeps the last run's value.
        If RadioButton16.Checked = True Then
            y = yc
            TextBox42.Text = Math.Round(y, 4)
        ElseIf RadioButton17.Checked = True Then
            y = Val(TextBox43.Text)
        End If



        ' No section geometry exists above D, so the run stops here and clears the old table.
        If y > D Then
            DataGridView4.Rows.Clear()
            MsgBox("El tirante no puede ser mayor al diámetro")
        Else

            ' Li, the starting station, goes to both solvers and into the saved report.
            Li = Val(TextBox44.Text)
            kn = Q * n / S ^ 0.5

            ' With S <= 0 there is no normal depth; 0 keeps a previous run's yn from being used.
            yn = 0
            If S = 0 Then
                TextBox46.Text = "Infinito"
            ElseIf S < 0 Then
                TextBox46.Text = "No existe"
            Else
                If y <= 0.938181216161 * D Then
                    yn = Herradura_TN(D, kn)
                    TextBox46.Text = Math.Round(yn, 4)
                Else

                    yn = Herradura_sup_TN(D, kn)
                    If yn = -2 Then yn = Herradura_TN(D, kn)
                    TextBox46.Text = Math.Round(yn, 4)


                End If

            End If

            ' Both depths are compared at 4 decimals, so solver noise below 0.0001 m counts as
            ' critical flow. tipo_perfil gets the same rounded values for consistency. With no
            ' normal depth there is no regime.
            If S <= 0 Then
                Label24.Text = ""
            ElseIf Math.Round(yn, 4) > Math.Round(yc, 4) Then
                Label24.Text = "subcrítico"
            ElseIf Math.Round(yn, 4) < Math.Round(yc, 4) Then
                Label24.Text = "supercrítico"
            Else
                Label24.Text = "crítico"
            End If

            'PERFILES
            perf = tipo_perfil(Math.Round(yn, 4), Math.Round(yc, 4), Math.Round(y, 4), S)
            Label90.Text = perf

            ' Several profile names share one picture, e.g. M1, C1 and S1 all use image 2; any
            ' name not listed, including an empty perf, falls through to image 0.
            If perf = "M1" Or perf = "C1" Or perf = "S1" Then
                PictureBox14.Image = ImageList3.Images(2)
            ElseIf perf = "M3" Or perf = "C3" Or perf = "S3" Or perf = "H3" Or perf = "A3" Then
                PictureBox14.Image = ImageList3.Images(3)
            ElseIf perf = "M2" Or perf = "A2" Or perf = "H2" Then
                PictureBox14.Image = ImageList3.Images(4)
            ElseIf perf = "C2" Then
                PictureBox14.Image = ImageList3.Images(5)
            ElseIf perf = "S2" Then
                PictureBox14.Image = ImageList3.Images(1)
            Else
                PictureBox14.Image = ImageList3.Images(0)

            End If
            'Calcular hx y hy. ESTAS NO DEPENDEN DE CASO.
            hx = direccion_hx(yn, yc, y, S, perf)
            hy = direccion_hy(yn, yc, y, S, perf)
            'cambio el valor de hx y hy por de 0 a -1 a un valor textual para poder asignarlo al indice del picturebox
            If hx = -1 Then
                flecha = 0
            ElseIf hx = 1 Then
                flecha = 1
            Else
                flecha = 2

            End If

            PictureBox13.Image = ImageList1.Images(flecha)

            'VOY A PERMITIR QUE LA PASO Y SEA EL ADECUADO PARA QUE LA GRAFICA SEA BUENA. 10, 100 Y 1000 SON LA DISTANCIA MAXIMA EN X.
            L = Val(TextBox45.Text)
            ' The x step grows with L to limit the number of steps; e.g. L = 250 falls in the
            ' third band, so pasox = 0.1 and the march takes 2500 steps. Zero or negative L lands
            ' in the first band.
            If L <= 10 Then
                pasox = 0.001
            ElseIf L <= 100 And L > 10 Then
                pasox = 0.01
            ElseIf L <= 1000 And L > 100 Then
                pasox = 0.1

            Else : pasox = 1

            End If


            'EMPIEZA EL CALCULO DE LOS PUNTOS DE LA CURVA.



            If RadioButton19.Checked = True Then
                ' RadioButton19 targets the normal depth and RadioButton20 the final depth typed
                ' in TextBox47; each passes through FGV_condiciones with the profile, and a result
                ' of 0 skips the solve and the plot below.
                yf = FGV_condiciones(yn, y, yc, yn, perf)
            ElseIf RadioButton20.Checked = True Then
                yf = Val(TextBox47.Text)
                yf = (FGV_condiciones(yf, y, yc, yn, perf))

            ElseIf RadioButton18.Checked = True Then

                ' In distance mode a start exactly at yc is moved 0.005 m toward the side hy
                ' points to; e.g. yc = 0.8 with hy > 0 gives y = 0.805, while hy = 0 leaves it
                ' unchanged. Because y is shared, the saved report shows the moved depth.
                If hy > 0 Then
                    If y = yc Then
                        y = yc + 0.005
                    End If
                ElseIf hy < 0 Then
                    If y = yc Then
                        y = yc - 0.005
                    End If
                End If
                yf = (FGV_condiciones(yn, y, yc, yn, perf))

            End If

            pasoy = Math.Abs((yf - y) / 100)


            ' The drawing comes from a transient Graphics over PictureBox15, so a repaint of the
            ' control can erase it; its width and height go to the solvers as the plot extents.
            dibujo = PictureBox15.CreateGraphics()
            dibujo.Clear(Color.FromArgb(240, 240, 240))
            xce = PictureBox15.Width
            yce = PictureBox15.Height

            ' Clearing here means the table stays empty whenever yf = 0 and no solver runs.
            DataGridView4.Rows.Clear()


            If yf <> 0 Then



                ' Both final-depth modes integrate over depth from y to yf; distance mode
                ' integrates over x for length L.
                If RadioButton20.Checked = True Or RadioButton19.Checked = True Then
                    h = pasoy * hy

                    FGV_dy_Herradura(Q, S, n, D, yf, y, Li, h, alpha, theta, perf, dibujo, xce, yce)
                ElseIf RadioButton18.Checked Then
                    h = pasox * hx
                    ' With L = 0 no solve runs, yet graficas is still shown.
                    If L <> 0 Then
                        FGV_dx_Herradura(Q, S, n, D, y, L, Li, h, hx, yf, theta, alpha, perf, dibujo, xce, yce)
                    End If
                End If


                graficas.Show()

            End If
            ' The Graphics is disposed on every path that created it; the y > D branch never
            ' creates one.
            dibujo.Dispose()
        End If
    End Sub


    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Acerca_de.Show()
    End Sub

    Private Sub Manning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, Button8.Click, Button10.Click, Button12.Click
        Manning.Show()
    End Sub

    Private Sub Coriolis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click, Button9.Click, Button11.Click, Button13.Click
        Coriolis.Show()
    End Sub

    Private Sub CalculadoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculadoraToolStripMenuItem.Click
        ' Starts the Windows calculator from a fixed system path and gives it focus.
        Shell("C:\WINDOWS\system32\calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        ' Only the dialog opens here; the writing happens in SaveFileDialog1_FileOk, which runs
        ' only after the user confirms a file name.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click

        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Each datum is written as a label line followed by its value line, and
        ' OpenFileDialog1_FileOk depends on this exact order. y, Li, yf, L and Sc come from the
        ' last Calcular on any tab, not necessarily the selected one.
        Dim texto As New System.IO.StreamWriter(SaveFileDialog1.FileName)

        ' Only the selected tab's inputs and grid are written; a tab outside these four leaves an
        ' empty file.
        If TabControl1.SelectedTab Is TabPage1 Then
            texto.Write("***Flujo gradualmente variado****" & vbCrLf)
            texto.Write("*********Datos_Trapecial**********" & vbCrLf)

            texto.Write("Base (b), m                      " & vbCrLf & TextBox1.Text & vbCrLf)
            texto.Write("Talud (K)                        " & vbCrLf & TextBox2.Text & vbCrLf)
            texto.Write("Pendiente (S), m/m               " & vbCrLf & TextBox3.Text & vbCrLf)
            texto.Write("Gasto (Q), m^3/s                 " & vbCrLf & TextBox4.Text & vbCrLf)
            texto.Write("Coeficiente de Manning (n)       " & vbCrLf & TextBox5.Text & vbCrLf)
            texto.Write("Coeficiente de coriolis (alpha)  " & vbCrLf & TextBox6.Text & vbCrLf)

            texto.Write("********Condición inicial********" & vbCrLf)
            texto.Write("Tirante inicial (yi), m          " & vbCrLf & Math.Round(y, 4) & vbCrLf)
            texto.Write("Ubicación inicial (Li) , m       " & vbCrLf & Math.Round(Val(Li), 4) & vbCrLf)
            texto.Write("********Condición final**********" & vbCrLf)
            texto.Write("Tirante final (yf), m            " & vbCrLf & Math.Round(Val(yf), 4) & vbCrLf)
            texto.Write("Longitud recorrida (Lf) , m      " & vbCrLf & Math.Round(Val(L), 4) & vbCrLf)

            texto.Write("**************Resultados**************" & vbCrLf)
            texto.Write("Pendiente crítica (Sc), m/m      " & vbCrLf & Sc & vbCrLf)

            texto.Write(vbTab & "X" & vbTab & vbTab & "Y" & vbCrLf)

            ' Cell values are joined as text, so an empty cell writes an empty column.
            For Each row In DataGridView1.Rows
                texto.Write(row.Cells(0).Value & vbTab & vbTab & row.Cells(1).Value & vbCrLf)

            Next


        ElseIf TabControl1.SelectedTab Is TabPage2 Then
            texto.Write("***Flujo gradualmente variado****" & vbCrLf)
            texto.Write("*********Datos_Circular**********" & vbCrLf)

            texto.Write("Diámetro (D), m                  " & vbCrLf & TextBox13.Text & vbCrLf)
            texto.Write("Pendiente (S), m/m               " & vbCrLf & TextBox14.Text & vbCrLf)
            texto.Write("Gasto (Q), m^3/s                 " & vbCrLf & TextBox15.Text & vbCrLf)
            texto.Write("Coeficiente de Manning (n)       " & vbCrLf & TextBox16.Text & vbCrLf)
            texto.Write("Coeficiente de coriolis (alpha)  " & vbCrLf & TextBox17.Text & vbCrLf)

            texto.Write("********Condición inicial********" & vbCrLf)
            texto.Write("Tirante inicial (yi), m          " & vbCrLf & Math.Round(y, 4) & vbCrLf)
            texto.Write("Ubicación inicial (Li) , m       " & vbCrLf & Math.Round(Val(Li), 4) & vbCrLf)
            texto.Write("********Condición final**********" & vbCrLf)
            texto.Write("Tirante final (yf), m            " & vbCrLf & Math.Round(Val(yf), 4) & vbCrLf)
            texto.Write("Longitud recorrida (Lf) , m      " & vbCrLf & Math.Round(Val(L), 4) & vbCrLf)

            texto.Write("**************Resultados**************" & vbCrLf)
            texto.Write("Pendiente crítica (Sc), m/m      " & vbCrLf & Sc & vbCrLf)

            texto.Write(vbTab & "X" & vbTab & vbTab & "Y" & vbCrLf)

            For Each row In DataGridView2.Rows
                texto.Write(row.Cells(0).Value & vbTab & vbTab & row.Cells(1).Value & vbCrLf)

            Next
        ElseIf TabControl1.SelectedTab Is TabPage3 Then
            texto.Write("***Flujo gradualmente variado****" & vbCrLf)
            texto.Write("*********Datos_Parabola**********" & vbCrLf)

            texto.Write("Ancho de superficie libre (T), m " & vbCrLf & TextBox24.Text & vbCrLf)
            texto.Write("Tirante (y), m                   " & vbCrLf & TextBox25.Text & vbCrLf)
            texto.Write("Constante parabólica (k)         " & vbCrLf & TextBox26.Text & vbCrLf)
            texto.Write("Pendiente (S), m/m               " & vbCrLf & TextBox27.Text & vbCrLf)
            texto.Write("Gasto (Q), m^3/s                 " & vbCrLf & TextBox28.Text & vbCrLf)
            texto.Write("Coeficiente de Manning (n)       " & vbCrLf & TextBox29.Text & vbCrLf)
            texto.Write("Coeficiente de coriolis (alpha)  " & vbCrLf & TextBox30.Text & vbCrLf)

            texto.Write("********Condición inicial********" & vbCrLf)
            texto.Write("Tirante inicial (yi), m          " & vbCrLf & Math.Round(y, 4) & vbCrLf)
            texto.Write("Ubicación inicial (Li) , m       " & vbCrLf & Math.Round(Val(Li), 4) & vbCrLf)
            texto.Write("********Condición final**********" & vbCrLf)
            texto.Write("Tirante final (yf), m            " & vbCrLf & Math.Round(Val(yf), 4) & vbCrLf)
            texto.Write("Longitud recorrida (Lf) , m      " & vbCrLf & Math.Round(Val(L), 4) & vbCrLf)

            texto.Write("**************Resultados**************" & vbCrLf)
            texto.Write("Pendiente crítica (Sc), m/m      " & vbCrLf & Sc & vbCrLf)

            texto.Write(vbTab & "X" & vbTab & vbTab & "Y" & vbCrLf)

            For Each row In DataGridView3.Rows
                texto.Write(row.Cells(0).Value & vbTab & vbTab & row.Cells(1).Value & vbCrLf)

            Next

        ElseIf TabControl1.SelectedTab Is TabPage4 Then
            texto.Write("***Flujo gradualmente variado****" & vbCrLf)
            texto.Write("*********Datos_Herradura**********" & vbCrLf)

            texto.Write("Diámetro (D), m                  " & vbCrLf & TextBox37.Text & vbCrLf)
            texto.Write("Pendiente (S), m/m               " & vbCrLf & TextBox38.Text & vbCrLf)
            texto.Write("Gasto (Q), m^3/s                 " & vbCrLf & TextBox39.Text & vbCrLf)
            texto.Write("Coeficiente de Manning (n)       " & vbCrLf & TextBox40.Text & vbCrLf)
            texto.Write("Coeficiente de coriolis (alpha)  " & vbCrLf & TextBox41.Text & vbCrLf)

            texto.Write("********Condición inicial********" & vbCrLf)
            texto.Write("Tirante inicial (yi), m          " & vbCrLf & Math.Round(y, 4) & vbCrLf)
            texto.Write("Ubicación inicial (Li) , m       " & vbCrLf & Math.Round(Val(Li), 4) & vbCrLf)
            texto.Write("********Condición final**********" & vbCrLf)
            texto.Write("Tirante final (yf), m            " & vbCrLf & Math.Round(Val(yf), 4) & vbCrLf)
            texto.Write("Longitud recorrida (Lf) , m      " & vbCrLf & Math.Round(Val(L), 4) & vbCrLf)

            texto.Write("**************Resultados**************" & vbCrLf)
            texto.Write("Pendiente crítica (Sc), m/m      " & vbCrLf & Sc & vbCrLf)

            texto.Write(vbTab & "X" & vbTab & vbTab & "Y" & vbCrLf)

            For Each row In DataGridView4.Rows
                texto.Write(row.Cells(0).Value & vbTab & vbTab & row.Cells(1).Value & vbCrLf)

            Next
        End If

        texto.Close()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Reads back the active tab's report in the layout Guardar writes: two title lines, a label
        ' line and a value line for each datum, then the "Condición inicial" title, yi and Li. Only
        ' these inputs come back; Calcular computes the rest again.
        Dim cajas As TextBox()
        ' Each array lists its boxes in the order Guardar writes them, ending with yi and Li. The
        ' Else branch covers TabPage4 and any other tab.
        If TabControl1.SelectedTab Is TabPage1 Then
            cajas = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox11}
        ElseIf TabControl1.SelectedTab Is TabPage2 Then
            cajas = {TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox19, TextBox20}
        ElseIf TabControl1.SelectedTab Is TabPage3 Then
            cajas = {TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox32, TextBox33}
        Else
            cajas = {TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox43, TextBox44}
        End If

        Dim rstream As New System.IO.StreamReader(OpenFileDialog1.FileName)
        rstream.ReadLine()
        rstream.ReadLine()
        ' Each pass skips a label line and reads the value line. Just before the second-to-last
        ' box it also skips the "Condición inicial" title. E.g. for Herradura, five pairs fill
        ' TextBox37 to TextBox41, then at i = 5 the title is skipped, TextBox43 gets yi and
        ' TextBox44 gets Li.
        For i = 0 To cajas.Length - 1
            If i = cajas.Length - 2 Then
                rstream.ReadLine()
            End If
            rstream.ReadLine()
            ' Past the end of the file ReadLine returns Nothing, which leaves the box empty.
            cajas(i).Text = rstream.ReadLine
        Next
        rstream.Close()
    End Sub


End Class
