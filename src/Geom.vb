Partial Public Class Geom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets through digits, '.', Enter, Backspace, Ctrl+C and Ctrl+V. Every other key is swallowed
    ''' by setting e.Handled. TextBox18 to TextBox26 repeat this body, so a change to the filter has
    ''' to be copied into all ten handlers.
    ''' </summary>
    Private Sub TextBox17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox17.KeyPress
        ' 46 is '.', &HD is Enter, &H8 is Backspace, &H16 is Ctrl+V and &H3 is Ctrl+C. Only keys
        ' outside this list reach the digit test.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            ' Char.IsNumber is true for any Unicode numeric character, not only 0-9.
            If Char.IsNumber(e.KeyChar) = False Then
                ' Setting Handled stops the character from being inserted into the box.
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TextBox17.
    ''' </summary>
    Private Sub TextBox18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox18.KeyPress
        ' TextBox18 is the parabolic area A. Ctrl+V is let through as a single key, so pasted text
        ' reaches the box without this test.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox19.KeyPress
        ' TextBox19 is the parabolic Rh, the last value Btn_G_P_Click tries when it derives T or
        ' y.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox20.KeyPress
        ' TextBox20 is the horseshoe diameter D.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox21.KeyPress
        ' TextBox21 is the horseshoe depth y. Since 45 is not in the list, a minus sign cannot be
        ' typed here.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox22.KeyPress
        ' TextBox22 is the horseshoe wetted perimeter P.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox23_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox23.KeyPress
        ' TextBox23 is the horseshoe area A, the first value Btn_G_H_Click tries.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox24.KeyPress
        ' TextBox24 is the horseshoe top width T.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox25_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox25.KeyPress
        ' TextBox25 is the horseshoe Rh, the last value Btn_G_H_Click tries.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox26_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox26.KeyPress
        ' TextBox26 is the parabolic constant k. Btn_G_P_Click tries it first and always rewrites
        ' it from T and y.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A box holding only blanks counts as empty, because LTrim removes them all. This test, not
    ''' Val, decides which values are inputs: Val gives 0 for an empty box, and the handlers read
    ''' that 0 and replace it when they solve for that value.
    ''' </summary>
    Private Function Hay(caja As TextBox) As Boolean
        Return LTrim(caja.Text) <> ""
    End Function

    ''' <summary>
    ''' On the trapezoidal tab, b, k and y all present lead straight to P, A, T and Rh. Otherwise
    ''' two of b, k, y plus one of A, P, T, Rh are needed; the third of b, k, y is solved first and
    ''' everything is written back.
    ''' </summary>
    Private Sub Btn_G_T_Click(sender As Object, e As EventArgs) Handles Btn_G_T.Click
        Dim b, k, k1, y As Double
        ' All three values are read before the checks. An empty one reads as 0 and is overwritten
        ' when it turns out to be the unknown.
        b = Val(TextBox1.Text)
        k = Val(TextBox2.Text)
        y = Val(TextBox4.Text)
        If Hay(TextBox1) And Hay(TextBox2) And Hay(TextBox4) Then
            ' Without TextBox3 the second talud equals k. For example, b = 2, k = 1.5, y = 1 with
            ' TextBox3 empty give k1 = 1.5.
            k1 = If(Hay(TextBox3), Val(TextBox3.Text), k)
        Else
            ' Canal simétrico: dos de b, k, y y uno de P, A, T, Rh.
            If Hay(TextBox1) And Hay(TextBox2) Then
                ' A is tried before P, T and Rh. When several of them are filled, the area wins
                ' and the others are overwritten by the writes at the end.
                If Hay(TextBox6) Then
                    y = Y_Abk_trapecio(Val(TextBox6.Text), b, k)
                ElseIf Hay(TextBox5) Then
                    y = Y_Pbk_trapecio(Val(TextBox5.Text), b, k)
                ElseIf Hay(TextBox7) Then
                    y = Y_Tbk_trapecio(Val(TextBox7.Text), b, k)
                ElseIf Hay(TextBox8) Then
                    y = Y_Rbk_trapecio(Val(TextBox8.Text), b, k)
                Else
                    ' Exiting here leaves every box exactly as the user typed it.
                    MsgBox("Falta el tirante o un tercer parámetro (P, A, T o Rh).")
                    Exit Sub
                End If
            ElseIf Hay(TextBox2) And Hay(TextBox4) Then
                If Hay(TextBox6) Then
                    ' The base is solved from the talud and depth together with the first filled
                    ' value among A, P, T and Rh.
                    b = B_Ayk_trapecio(Val(TextBox6.Text), k, y)
                ElseIf Hay(TextBox5) Then
                    b = B_Pyk_trapecio(Val(TextBox5.Text), k, y)
                ElseIf Hay(TextBox7) Then
                    b = B_Tyk_trapecio(Val(TextBox7.Text), k, y)
                ElseIf Hay(TextBox8) Then
                    b = B_Ryk_trapecio(Val(TextBox8.Text), k, y)
                Else
                    MsgBox("Falta la base o un tercer parámetro (P, A, T o Rh).")
                    Exit Sub
                End If
            ElseIf Hay(TextBox1) And Hay(TextBox4) Then
                If Hay(TextBox6) Then
                    k = K_Aby_trapecio(Val(TextBox6.Text), b, y)
                ElseIf Hay(TextBox5) Then
                    k = K_Pby_trapecio(Val(TextBox5.Text), b, y)
                ElseIf Hay(TextBox7) Then
                    k = K_Tby_trapecio(Val(TextBox7.Text), b, y)
                ElseIf Hay(TextBox8) Then
                    ' Opcion1 chooses between the two Rh-based talud functions: True uses
                    ' K_Rby_trapecio, otherwise KK_Rby_trapecio is used.
                    k = If(Alerta_2_Opciones.Opcion1(), K_Rby_trapecio(Val(TextBox8.Text), b, y), KK_Rby_trapecio(Val(TextBox8.Text), b, y))
                Else
                    MsgBox("Falta el talud o un tercer parámetro (P, A, T o Rh).")
                    Exit Sub
                End If
            Else
                ' Reached when at most one of b, k and y is filled.
                MsgBox("Capture base, talud y tirante, o tres parámetros de los cuales dos sean base, talud o tirante.")
                Exit Sub
            End If
            ' On every solving path the section is symmetric. Any value in TextBox3 is ignored and
            ' then overwritten with k.
            k1 = k
        End If
        ' All eight boxes end up filled, so a later click finds b, k and y present and takes the
        ' first branch. To derive a value again, its box must be emptied first. Inputs are stored
        ' rounded to 4 decimals, so the next click starts from the rounded values.
        TextBox1.Text = Math.Round(b, 4)
        TextBox2.Text = Math.Round(k, 4)
        TextBox3.Text = Math.Round(k1, 4)
        TextBox4.Text = Math.Round(y, 4)
        ' P, A, T and Rh come from the unrounded b, k, k1 and y. They can therefore differ in the
        ' last digit from values recomputed from the displayed inputs.
        TextBox5.Text = Math.Round(P_byk_trapecio(b, k, k1, y), 4)
        TextBox6.Text = Math.Round(A_byk_trapecio(b, k, k1, y), 4)
        TextBox7.Text = Math.Round(T_byk_trapecio(b, k, k1, y), 4)
        TextBox8.Text = Math.Round(R_byk_trapecio(b, k, k1, y), 4)
    End Sub

    ''' <summary>
    ''' On the circular tab, D and y, or one of them together with A, P, T or Rh (tried in that
    ''' order), give the rest of the geometry.
    ''' </summary>
    Private Sub Btn_G_C_Click(sender As Object, e As EventArgs) Handles Btn_G_C.Click
        Dim D, y As Double
        D = Val(TextBox9.Text)
        y = Val(TextBox10.Text)
        ' With both D and y given there is nothing to solve, so the empty branch falls through to
        ' the writes at the end.
        If Hay(TextBox9) And Hay(TextBox10) Then
        ElseIf Hay(TextBox9) Then
            If Hay(TextBox12) Then
                y = Y_AD_Circulo(Val(TextBox12.Text), D)
            ElseIf Hay(TextBox11) Then
                y = Y_PD_circulo(Val(TextBox11.Text), D)
            ElseIf Hay(TextBox13) Then
                ' A chord of a given width occurs at two depths, one below the centre and one
                ' above it. Opcion1 picks which: True calls y_inferior_TD_circulo, otherwise
                ' y_superior_TD_circulo is called.
                y = If(Alerta_2_Opciones.Opcion1(), y_inferior_TD_circulo(Val(TextBox13.Text), D), y_superior_TD_circulo(Val(TextBox13.Text), D))
            ElseIf Hay(TextBox14) Then
                ' Opcion1 chooses between two Rh-based depth functions: True calls y_RD_Circulo,
                ' otherwise yy_RD_Circulo is called.
                y = If(Alerta_2_Opciones.Opcion1(), y_RD_Circulo(Val(TextBox14.Text), D), yy_RD_Circulo(Val(TextBox14.Text), D))
            Else
                MsgBox("Falta el tirante o un segundo parámetro (P, A, T o Rh).")
                Exit Sub
            End If
        ElseIf Hay(TextBox10) Then
            If Hay(TextBox12) Then
                D = D_Ay_Circulo(Val(TextBox12.Text), y)
            ElseIf Hay(TextBox11) Then
                ' Opcion1 chooses between two perimeter-based diameter functions.
                D = If(Alerta_2_Opciones.Opcion1(), D_Py_Circulo(Val(TextBox11.Text), y), DD_Py_Circulo(Val(TextBox11.Text), y))
            ElseIf Hay(TextBox13) Then
                D = D_Ty_circulo(Val(TextBox13.Text), y)
            ElseIf Hay(TextBox14) Then
                D = D_Ry_Circulo(Val(TextBox14.Text), y)
            Else
                MsgBox("Falta el diámetro o un segundo parámetro (P, A, T o Rh).")
                Exit Sub
            End If
        Else
            ' Neither D nor y is present, so no box is changed.
            MsgBox("Capture el diámetro o el tirante.")
            Exit Sub
        End If
        ' As on the trapezoidal tab, all six boxes end up filled. The next click takes the first
        ' branch unless a box is cleared.
        TextBox9.Text = Math.Round(D, 4)
        TextBox10.Text = Math.Round(y, 4)
        TextBox11.Text = Math.Round(P_Dy_Circulo(D, y), 4)
        TextBox12.Text = Math.Round(A_Dy_circulo(D, y), 4)
        TextBox13.Text = Math.Round(T_Dy_Circulo(D, y), 4)
        TextBox14.Text = Math.Round(R_Dy_Circulo(D, y), 4)
    End Sub

    ''' <summary>
    ''' On the parabolic tab the pair is depth y and top width T. The constant k (TextBox26) is
    ''' tried before A, P and Rh, and A comes before P here.
    ''' </summary>
    Private Sub Btn_G_P_Click(sender As Object, e As EventArgs) Handles Btn_G_P.Click
        Dim y, T As Double
        y = Val(TextBox15.Text)
        T = Val(TextBox16.Text)
        If Hay(TextBox15) And Hay(TextBox16) Then
        ElseIf Hay(TextBox15) Then
            If Hay(TextBox26) Then
                T = T_yk_parabola(y, Val(TextBox26.Text))
            ElseIf Hay(TextBox18) Then
                T = T_Ay_parabola(Val(TextBox18.Text), y)
            ElseIf Hay(TextBox17) Then
                T = T_Py_parabola(Val(TextBox17.Text), y)
            ElseIf Hay(TextBox19) Then
                T = T_Ry_parabola(Val(TextBox19.Text), y)
            Else
                MsgBox("Falta la superficie libre o un segundo parámetro (k, P, A o Rh).")
                Exit Sub
            End If
        ElseIf Hay(TextBox16) Then
            If Hay(TextBox26) Then
                ' The depth is solved from the typed T and k.
                y = y_Tk_parabola(T, Val(TextBox26.Text))
            ElseIf Hay(TextBox18) Then
                y = Y_AT_parabola(Val(TextBox18.Text), T)
            ElseIf Hay(TextBox17) Then
                y = Y_PT_parabola(Val(TextBox17.Text), T)
            ElseIf Hay(TextBox19) Then
                y = Y_RT_parabola(Val(TextBox19.Text), T)
            Else
                MsgBox("Falta el tirante o un segundo parámetro (k, P, A o Rh).")
                Exit Sub
            End If
        Else
            MsgBox("Capture el tirante o la superficie libre.")
            Exit Sub
        End If
        TextBox15.Text = Math.Round(y, 4)
        TextBox16.Text = Math.Round(T, 4)
        ' k is always recomputed from T and y. If both T and y were typed, a k that disagrees with
        ' them is replaced.
        TextBox26.Text = Math.Round(k_Ty_parabola(T, y), 4)
        TextBox17.Text = Math.Round(P_Ty_parabola(T, y), 4)
        TextBox18.Text = Math.Round(A_Ty_parabola(T, y), 4)
        TextBox19.Text = Math.Round(R_Ty_parabola(T, y), 4)
    End Sub

    ''' <summary>
    ''' The horseshoe tab follows the circular scheme: D and y, or one of them with A, then P, T or
    ''' Rh.
    ''' </summary>
    Private Sub Btn_G_H_Click(sender As Object, e As EventArgs) Handles Btn_G_H.Click
        Dim D, y As Double
        D = Val(TextBox20.Text)
        y = Val(TextBox21.Text)
        If Hay(TextBox20) And Hay(TextBox21) Then
        ElseIf Hay(TextBox20) Then
            If Hay(TextBox23) Then
                y = y_AD_herradura(Val(TextBox23.Text), D)
            ElseIf Hay(TextBox22) Then
                y = y_PD_herradura(Val(TextBox22.Text), D)
            ElseIf Hay(TextBox24) Then
                ' Opcion1 picks between the two width-based depth functions: True calls
                ' Y_inf_TD_herradura, otherwise Y_sup_TD_herradura is called.
                y = If(Alerta_2_Opciones.Opcion1(), Y_inf_TD_herradura(Val(TextBox24.Text), D), Y_sup_TD_herradura(Val(TextBox24.Text), D))
            ElseIf Hay(TextBox25) Then
                ' Opcion1 picks between the two Rh-based depth functions, each called through its
                ' qualifying name.
                y = If(Alerta_2_Opciones.Opcion1(), herradura_Y_RD.Y_RD_herradura(Val(TextBox25.Text), D), herradura_Yy_RD.Yy_RD_herradura(Val(TextBox25.Text), D))
            Else
                MsgBox("Falta el tirante o un segundo parámetro (P, A, T o Rh).")
                Exit Sub
            End If
        ElseIf Hay(TextBox21) Then
            If Hay(TextBox23) Then
                D = D_Ay_herradura(Val(TextBox23.Text), y)
            ElseIf Hay(TextBox22) Then
                ' Opcion1 picks between two perimeter-based diameter functions, as it does for Rh
                ' below.
                D = If(Alerta_2_Opciones.Opcion1(), D_Py_herradura(Val(TextBox22.Text), y), DD_Py_herradura(Val(TextBox22.Text), y))
            ElseIf Hay(TextBox24) Then
                D = D_Ty_herradura(Val(TextBox24.Text), y)
            ElseIf Hay(TextBox25) Then
                D = If(Alerta_2_Opciones.Opcion1(), D_Ry_herradura(Val(TextBox25.Text), y), DD_Ry_herradura(Val(TextBox25.Text), y))
            Else
                MsgBox("Falta el diámetro o un segundo parámetro (P, A, T o Rh).")
                Exit Sub
            End If
        Else
            MsgBox("Capture el diámetro o el tirante.")
            Exit Sub
        End If
        ' A_Dy_herradura and R_Dy_herradura are also the functions FGV.Button4_Click uses for the
        ' critical slope.
        TextBox20.Text = Math.Round(D, 4)
        TextBox21.Text = Math.Round(y, 4)
        TextBox22.Text = Math.Round(P_Dy_herradura(D, y), 4)
        TextBox23.Text = Math.Round(A_Dy_herradura(D, y), 4)
        TextBox24.Text = Math.Round(T_Dy_herradura(D, y), 4)
        TextBox25.Text = Math.Round(R_Dy_herradura(D, y), 4)
    End Sub

    ''' <summary>The boxes of the active tab and the label written before each in a saved file.</summary>
    Private Function Cajas(ByRef nombres As String()) As TextBox()
        ' Both arrays follow the same order, index by index. SaveFileDialog1_FileOk pairs label i
        ' with box i, and OpenFileDialog1_FileOk refills the boxes in that order, so reordering
        ' one array without the other breaks saved files.
        If Geome.SelectedTab Is Trapecial Then
            nombres = {"Base (b), m", "Talud (k)", "Talud (k1)", "Tirante (y), m", "Perímetro mojado (P), m", "Área hidráulica (A), m^2", "Ancho de superficie libre (T), m", "Radio hidráulico (Rh), m"}
            Return {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8}
        ElseIf Geome.SelectedTab Is Circular Then
            nombres = {"Diámetro (D), m", "Tirante (y), m", "Perímetro mojado (P), m", "Área hidráulica (A), m^2", "Ancho de superficie libre (T), m", "Radio hidráulico (Rh), m"}
            Return {TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14}
        ElseIf Geome.SelectedTab Is Parabola Then
            nombres = {"Tirante (y), m", "Ancho de superficie libre (T), m", "Parámetro (k)", "Perímetro mojado (P), m", "Área hidráulica (A), m^2", "Radio hidráulico (Rh), m"}
            Return {TextBox15, TextBox16, TextBox26, TextBox17, TextBox18, TextBox19}
        Else
            ' Any tab other than the first three, the horseshoe tab included, gets the horseshoe
            ' boxes.
            nombres = {"Diámetro (D), m", "Tirante (y), m", "Perímetro mojado (P), m", "Área hidráulica (A), m^2", "Ancho de superficie libre (T), m", "Radio hidráulico (Rh), m"}
            Return {TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25}
        End If
    End Function

    Private Sub Limpiar_Click(sender As Object, e As EventArgs) Handles Limpiar_G_T.Click, Limpiar_G_C.Click, Limpiar_G_P.Click, Limpiar_G_H.Click
        ' Nothing is passed for the labels, which are not needed here. Only the selected tab's
        ' boxes are cleared, whichever of the four buttons raised the click.
        For Each caja In Cajas(Nothing)
            caja.Text = ""
        Next
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Acerca_de.Show()
    End Sub

    Private Sub CalculadoraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculadoraToolStripMenuItem.Click
        ' Shell starts the program at this fixed path and returns without waiting for it to
        ' finish.
        Shell("C:\WINDOWS\system32\calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuardarToolStripMenuItem.Click
        ' The file is written in SaveFileDialog1_FileOk, which runs only when the user confirms a
        ' name.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbrirToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim nombres As String() = Nothing
        ' Cajas fills nombres through ByRef with the labels of the selected tab, in the same order
        ' as the boxes it returns.
        Dim cajas_tab As TextBox() = Cajas(nombres)
        Dim wstream As New System.IO.StreamWriter(SaveFileDialog1.FileName)
        ' The title line carries the tab's caption. Loading skips this line, so it is never
        ' compared with the tab the file is opened into.
        wstream.Write("*******Geometría " + Geome.SelectedTab.Text + "************" + vbCrLf)
        ' Each box adds a label line and a value line. For example, the circular tab gives 1 + 6 ×
        ' 2 = 13 lines and the trapezoidal tab 1 + 8 × 2 = 17 lines.
        For i As Integer = 0 To cajas_tab.Length - 1
            wstream.Write(nombres(i) + vbCrLf + cajas_tab(i).Text + vbCrLf)
        Next
        ' Closing the writer also releases the file so it can be opened again.
        wstream.Close()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Lines are taken purely by position. The title is skipped, then for each box of the
        ' selected tab a label line is skipped and the following line becomes the box's text. A
        ' file saved from another tab still fills these boxes in order, and once the file runs out
        ' ReadLine returns Nothing, leaving the remaining boxes empty.
        Dim rstream As New System.IO.StreamReader(OpenFileDialog1.FileName)
        rstream.ReadLine()
        For Each caja In Cajas(Nothing)
            rstream.ReadLine()
            caja.Text = rstream.ReadLine
        Next
        rstream.Close()
    End Sub
End Class
