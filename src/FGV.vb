' A Windows form that reads channel data from text boxes into shared fields and works out depths,
' flow regime and a profile label, then draws a profile curve. TextBox1 to TextBox12 feed the
' calculation in Button1_Click, which uses the Trapecial_* routines. TextBox13 to TextBox23 feed
' Circular_TC and the Circular TN routines, but only through their Enter handlers. Both groups
' write the same S, Q, n, alpha, Li, y, yf and L fields, so the value in use is whichever box
' changed last. The Enter handlers read those fields at the moment of focus, so the inputs must be
' typed first.
Partial Public Class FGV
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Shared state for every handler. Each field holds the last value parsed by its text box, and
    ''' Button1_Click reads them without re-reading most of the boxes.
    ''' </summary>
    Dim b, k, S, Q, n, alpha, theta, kc, kn, yc, yn, y, yf, L, Li, Sc, h, pasox, pasoy, D, T As Double
    Dim g As Double = 9.81
    Dim perf As String
    ''' <summary>
    ''' hx and hy are direction codes from direccion_hx and direccion_hy, and xce and yce hold the
    ''' PictureBox1 size passed to the drawing routines.
    ''' </summary>
    Dim hx, hy, flecha, xce, yce As Integer
    Dim dibujo As Graphics

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Val parses the leading number and ignores the rest, so "2.5m" gives 2.5 and non-numeric
        ' text gives 0. Setting AcceptButton lets the Enter key run Button1_Click.
        b = Val(TextBox1.Text)
        Me.AcceptButton = Button1
    End Sub


    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        k = Val(TextBox2.Text)
        Me.AcceptButton = Button1
    End Sub

    ''' <summary>
    ''' Only reports the sign of the slope. Unlike its neighbours it leaves AcceptButton unchanged.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        S = Val(TextBox3.Text)
        If S > 0 Then
            Label23.Text = "Pendiente positiva"
        ElseIf S < 0 Then
            Label23.Text = "Pendiente negativa"
        Else
            Label23.Text = "Pendiente horizontal"
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Q = Val(TextBox4.Text)
        Me.AcceptButton = Button1
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        n = Val(TextBox5.Text)
        Me.AcceptButton = Button1
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        alpha = Val(TextBox6.Text)
        Me.AcceptButton = Button1
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        Li = Val(TextBox11.Text)
    End Sub

    Private Sub TextBox7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Enter
        ' Nothing converts to False, so the button is cleared and then checked. It ends checked,
        ' which makes Button1_Click take the start depth from TextBox7.
        RadioButton2.Checked = Nothing
        RadioButton2.Checked = True
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        y = Val(TextBox7.Text)
        Me.AcceptButton = Button1
    End Sub

    Private Sub TextBox9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.Enter
        RadioButton1.Checked = Nothing
        RadioButton1.Checked = True
        ' The critical-depth constant is kc = alpha·Q²/(g·cos θ), with θ = atan S. For example,
        ' alpha=1, Q=2 and S=0 give θ=0 and kc = 4/9.81 ≈ 0.4077.
        theta = Math.Atan(S)
        kc = alpha * (Q ^ 2) / (g * Math.Cos(theta))
        yc = Trapecial_TC(b, k, k, kc)
        TextBox9.Text = Math.Round(yc, 4)
    End Sub

    Private Sub TextBox8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.Enter
        ' This handler checks RadioButton4 without clearing it first, unlike the other Enter
        ' handlers.
        RadioButton4.Checked = True
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        yf = Val(TextBox8.Text)
    End Sub

    Private Sub TextBox10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.Enter
        RadioButton3.Checked = Nothing
        RadioButton3.Checked = True
        ' kn = Q·n/√S. For Q=2, n=0.015 and S=0.0004 this is 0.03/0.02 = 1.5. With S=0 the
        ' division gives infinity and with S<0 the root gives NaN, so the branches below avoid
        ' passing kn on in those cases.
        kn = Q * n / (S ^ 0.5)
        If S = 0 Then
            TextBox10.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox10.Text = "No existe"
        Else
            yn = Trapecial_TN(b, k, k, kn)
            TextBox10.Text = Math.Round(yn, 4)
        End If
    End Sub

    Private Sub TextBox12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.Enter
        RadioButton5.Checked = Nothing
        RadioButton5.Checked = True
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        L = Val(TextBox12.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The graficas form is closed before recomputing and shown again only when a nonzero
        ' boundary depth is found.
        graficas.Close()
        'Defino algunas cantidades
        theta = Math.Atan(S)
        kc = alpha * (Q ^ 2) / (g * Math.Cos(theta))
        kn = Q * n / (S ^ 0.5)

        'tirante critico
        yc = Trapecial_TC(b, k, k, kc)
        TextBox9.Text = Math.Round(yc, 4)
        'Tirante normal 
        ' With S <= 0 there is no normal depth; 0 keeps a previous run's yn out of the regime and
        ' the boundary depth.
        yn = 0
        If S = 0 Then
            TextBox10.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox10.Text = "No existe"
        Else
            yn = Trapecial_TN(b, k, k, kn)
            TextBox10.Text = Math.Round(yn, 4)
        End If

        ' The slope at critical depth is ((Q/A)·n / R^(2/3))², with A and R taken at yc and the
        ' result rounded to 6 decimals.
        Sc = Math.Round(((((Q / Trapecio_A_byk.A_byk_trapecio(b, k, k, yc)) * n) / ((Trapecio_R_h.R_byk_trapecio(b, k, k, yc)) ^ (2 / 3))) ^ 2), 6)
        'Eligo la condicion inicial
        If RadioButton1.Checked = True Then
            y = yc
            TextBox9.Text = Math.Round(y, 4)
        ElseIf RadioButton2.Checked = True Then
            'tirante inicial
            y = Val(TextBox7.Text)
        End If
        Li = Val(TextBox11.Text)

        'Regimen
        If S <= 0 Then
            Label24.Text = ""
        ElseIf Math.Round(yn, 4) > Math.Round(yc, 4) Then
            Label24.Text = "subcrítico"
        ElseIf Math.Round(yn, 4) < Math.Round(yc, 4) Then
            Label24.Text = "supercrítico"
        Else
            Label24.Text = "crítico"
        End If

        'Perfil
        perf = tipo_perfil(Math.Round(yn, 4), Math.Round(yc, 4), Math.Round(y, 4), S)
        Label21.Text = perf
        ' Each group of profile names maps to one ImageList3 picture. Any name not listed falls to
        ' image 0.
        If perf = "M1" Or perf = "C1" Or perf = "S1" Then
            PictureBox2.Image = ImageList3.Images(2)
        ElseIf perf = "M3" Or perf = "C3" Or perf = "S3" Or perf = "H3" Or perf = "A3" Then
            PictureBox2.Image = ImageList3.Images(3)
        ElseIf perf = "M2" Or perf = "A2" Or perf = "H2" Then
            PictureBox2.Image = ImageList3.Images(4)
        ElseIf perf = "C2" Then
            PictureBox2.Image = ImageList3.Images(5)
        ElseIf perf = "S2" Then
            PictureBox2.Image = ImageList3.Images(1)
        Else
            PictureBox2.Image = ImageList3.Images(0)
        End If


        hx = direccion_hx(yn, yc, y, S, perf)
        hy = direccion_hy(yn, yc, y, S, perf)
        ' hx = -1 selects arrow image 0 and hx = 1 selects image 1. Every other value selects
        ' image 2.
        If hx = -1 Then
            flecha = 0
        ElseIf hx = 1 Then
            flecha = 1
        Else
            flecha = 2
        End If
        PictureBox3.Image = ImageList1.Images(flecha)

        'Pasos
        L = Val(TextBox12.Text)
        ' The x step grows with channel length: L=50 gives 0.01, L=500 gives 0.1 and L=5000 gives
        ' 1. Any L up to 10, including 0 or a negative value, gives 0.001.
        If L <= 10 Then
            pasox = 0.001
        ElseIf L <= 100 And L > 10 Then
            pasox = 0.01
        ElseIf L <= 1000 And L > 100 Then
            pasox = 0.1
        Else
            pasox = 1
        End If

        'Otras condiciones
        If RadioButton3.Checked = True Then
            'Calculo la condición frontera
            yf = FGV_condiciones(yn, y, yc, yn, perf)
        ElseIf RadioButton4.Checked = True Then
            'Tirante en la condición frontera conocida
            yf = Val(TextBox8.Text)
            ' The typed boundary depth is passed through FGV_condiciones with the start, critical
            ' and normal depths, so the yf used can differ from the typed value.
            yf = FGV_condiciones(yf, y, yc, yn, perf)
        ElseIf RadioButton5.Checked = True Then
            'Condicion en la sección x=l
            If hy > 0 Then
                'Evita errores si se dibuja hacia la derecha
                If y = yc Then
                    ' A start depth exactly at yc is moved 0.005 in the drawing direction given by
                    ' hy. When hy is 0 the depth is left unchanged.
                    y = yc + 0.005
                End If
            ElseIf hy < 0 Then
                'Evita errores si se dibuja hacia la izqueirda
                If y = yc Then
                    y = yc - 0.005
                End If
            End If
            yf = FGV_condiciones(yn, y, yc, yn, perf)
        End If


        ' The depth step is one hundredth of the gap between start and boundary depth. For
        ' example, y=1.2 and yf=0.8 give 0.004.
        pasoy = Math.Abs(((yf - y) / 100))

        dibujo = PictureBox1.CreateGraphics()
        ' The picture is cleared to light grey before each run, and its size is captured for the
        ' drawing calls.
        dibujo.Clear(Color.FromArgb(240, 240, 240))
        xce = PictureBox1.Width
        yce = PictureBox1.Height
        ' Rows from the previous run are removed before either integration routine is called.
        DataGridView1.Rows.Clear()

        ' A boundary depth of exactly 0 skips both routines, and graficas stays closed.
        If yf <> 0 Then
            If RadioButton3.Checked = True Or RadioButton4.Checked = True Then
                ' The step carries a sign: its size is pasoy and its direction comes from hy.
                h = pasoy * hy
                FGV_dy_Trapecial(Q, S, n, b, k, yf, y, Li, h, alpha, theta, dibujo, xce, yce)
            ElseIf RadioButton5.Checked = True Then
                ' This mode steps along x, using pasox with the sign of hx. A length of 0 skips
                ' the integration.
                h = pasox * hx
                If L <> 0 Then
                    FGV_dx_Trapecial(Q, S, n, b, k, y, L, Li, h, hx, yf, theta, alpha, dibujo, xce, yce)
                End If

            End If
            graficas.Show()
        End If
        ' The Graphics object created above is released here after drawing.
        dibujo.Dispose()
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        D = Val(TextBox13.Text)
        ' The boxes in this group make the Enter key trigger Button2 instead of Button1.
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ' This writes the same S field as TextBox3, so the last edited slope box decides the value
        ' used.
        S = Val(TextBox14.Text)
        If S > 0 Then
            Label55.Text = "Pendiente positiva"
        ElseIf S < 0 Then
            Label55.Text = "Pendiente negativa"
        Else
            Label55.Text = "Pendiente horizontal"
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        Q = Val(TextBox15.Text)
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        n = Val(TextBox16.Text)
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        alpha = Val(TextBox17.Text)
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Li = Val(TextBox20.Text)
    End Sub

    Private Sub TextBox19_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.Enter
        RadioButton7.Checked = Nothing
        RadioButton7.Checked = True
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        y = Val(TextBox19.Text)
    End Sub

    Private Sub TextBox18_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.Enter
        RadioButton6.Checked = Nothing
        RadioButton6.Checked = True
        theta = Math.Atan(S)
        kc = alpha * (Q ^ 2) / (g * Math.Cos(theta))
        ' yc is computed from the pipe value D and kc, as in the TextBox9 handler.
        yc = Circular_TC(D, kc)
        TextBox18.Text = Math.Round(yc, 4)
    End Sub

    Private Sub TextBox23_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.Enter
        RadioButton10.Checked = Nothing
        RadioButton10.Checked = True
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        yf = Val(TextBox23.Text)
    End Sub

    Private Sub TextBox22_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.Enter
        RadioButton9.Checked = Nothing
        RadioButton9.Checked = True
        kn = Q * n / (S ^ 0.5)
        If S = 0 Then
            TextBox22.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox22.Text = "No existe"
        Else
            ' The start depth is refreshed from the chosen option before selecting a solver. With
            ' neither option checked, y keeps its previous value.
            If RadioButton6.Checked = True Then
                y = yc
            ElseIf RadioButton7.Checked = True Then
                y = Val(TextBox19.Text)
            End If

            ' The start depth, compared with this fixed multiple of D, decides whether Circular_TN
            ' or Circular_sup_TN gives the normal depth.
            If y <= (0.938181216161 * D) Then
                yn = Circular_TN(D, kn)
                TextBox22.Text = Math.Round(yn, 4)
            Else
                yn = Circular_sup_TN(D, kn)
                TextBox22.Text = Math.Round(yn, 4)
            End If

        End If
    End Sub

    Private Sub TextBox21_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.Enter
        RadioButton8.Checked = Nothing
        RadioButton8.Checked = True
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        L = Val(TextBox21.Text)
    End Sub

End Class
