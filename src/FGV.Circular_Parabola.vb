' Event handlers of the FGV form for three channel-shape tabs: circular, parabolic and the start
' of the horseshoe tab. TextChanged handlers parse each box with Val into shared form fields (S,
' Q, n, alpha, D, k, y, yf, Li, L) and most point AcceptButton at the tab's calculate button.
' Enter handlers select the matching radio button, and some preview the critical or normal depth.
' Button2 and Button3 recompute from those fields the critical and normal depths, the regime, the
' profile type and its pictures, the march direction, the step and the boundary depth, then hand
' everything to a dx or dy routine that draws the profile. Because the fields are shared, a value
' set on one tab stays in effect on the others until it is overwritten.
Imports System.Math

Partial Public Class FGV
    Inherits Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The chart window is closed before recomputing; it is shown again only when a boundary
        ' depth other than 0 is found.
        graficas.Close()


        theta = Atan(S)
        ' Critical-depth parameter alpha·Q²/(g·cos θ), with θ taken from the slope. For example, S
        ' = 0 gives θ = 0 and cos θ = 1, so kc = alpha·Q²/g.
        kc = (alpha * Q ^ 2) / (g * Cos(theta))
        yc = Circular_TC(D, kc)

        TextBox18.Text = Math.Round(yc, 4)
        ' Manning's equation solved for slope at the critical depth: (Q/A·n/R^(2/3))², rounded to
        ' 6 decimals. VB's ^ binds tighter than * and /, so only R is raised to 2/3.
        Sc = Math.Round(((Q / A_Dy_circulo(D, yc) * n / R_Dy_Circulo(D, yc) ^ (2 / 3)) ^ 2), 6)

        ' If neither option is checked, y keeps whatever value the shared field last received,
        ' possibly from another tab's text box.
        If RadioButton6.Checked Then
            y = yc
            TextBox18.Text = Math.Round(y, 4)

        ElseIf RadioButton7.Checked Then
            y = Val(TextBox19.Text)
        End If

        ' A depth above the diameter cannot be computed for a circular section, so the grid is
        ' cleared and nothing else runs.
        If y > D Then
            DataGridView2.Rows.Clear()
            MsgBox("El tirante no puede ser mayor al diámetro")
        Else

            Li = Val(TextBox20.Text)
            ' Evaluated before the slope checks. S = 0 makes this infinite and S < 0 makes the 0.5
            ' power NaN, but kn is only passed to the solvers when S > 0.
            kn = Q * n / S ^ 0.5

            ' With S <= 0 there is no normal depth; 0 keeps a previous run's yn from being used.
            yn = 0
            If S = 0 Then
                TextBox22.Text = "Infinito"
            ElseIf S < 0 Then
                TextBox22.Text = "No existe"
            Else

                ' The upper solver is tried when the current depth y is above this fraction of D;
                ' when the discharge has no root there (-2), the lower one gives yn.
                If y <= 0.938181216161 * D Then

                    yn = Circular_TN(D, kn)
                    TextBox22.Text = Math.Round(yn, 4)
                Else


                    yn = Circular_sup_TN(D, kn)
                    If yn = -2 Then yn = Circular_TN(D, kn)
                    TextBox22.Text = Math.Round(yn, 4)

                End If
            End If

            ' Depths are compared after rounding to 4 decimals, so 1.23451 and 1.23449 both become
            ' 1.2345 and count as critical. With no normal depth there is no regime.
            If S <= 0 Then
                Label24.Text = ""
            ElseIf Math.Round(yn, 4) > Math.Round(yc, 4) Then
                Label24.Text = "subcrítico"

            ElseIf Math.Round(yn, 4) < Math.Round(yc, 4) Then
                Label24.Text = "supercrítico"

            Else
                Label24.Text = "crítico"
            End If

            ' Rounded depths are passed so that the profile type agrees with the regime label just
            ' set.
            perf = tipo_perfil(Math.Round(yn, 4), Math.Round(yc, 4), Math.Round(y, 4), S)

            Label30.Text = perf

            ' Zone-1 profiles share image 2, zone-3 profiles image 3, M2/A2/H2 image 4, and C2 and
            ' S2 have their own images. Any other string, including an empty one, shows image 0.
            If perf = "M1" Or perf = "C1" Or perf = "S1" Then
                PictureBox8.Image = ImageList3.Images.Item(2)

            ElseIf perf = "M3" Or perf = "C3" Or perf = "S3" Or perf = "H3" Or perf = "A3" Then
                PictureBox8.Image = ImageList3.Images.Item(3)

            ElseIf perf = "M2" Or perf = "A2" Or perf = "H2" Then
                PictureBox8.Image = ImageList3.Images.Item(4)
            ElseIf perf = "C2" Then
                PictureBox8.Image = ImageList3.Images.Item(5)
            ElseIf perf = "S2" Then
                PictureBox8.Image = ImageList3.Images.Item(1)
            Else
                PictureBox8.Image = ImageList3.Images.Item(0)
            End If


            hx = direccion_hx(yn, yc, y, S, perf)
            hy = direccion_hy(yn, yc, y, S, perf)


            ' hx of -1 selects arrow 0 and 1 selects arrow 1. Any other value, such as 0, selects
            ' arrow 2.
            If hx = -1 Then
                flecha = 0

            ElseIf hx = 1 Then
                flecha = 1
            Else
                flecha = 2
            End If

            PictureBox6.Image = ImageList1.Images.Item(flecha)


            ' The x step grows with this tab's channel length. For example, L = 50 gives 0.01 and
            ' L = 250 gives 0.1.
            L = Val(TextBox21.Text)
            ' A length of 10 or less, including 0 or a negative value, takes the finest step.
            ' Anything above 1000 gets a step of 1.
            If L <= 10 Then
                pasox = 0.001
            ElseIf L <= 100 And L > 10 Then
                pasox = 0.01
            ElseIf L <= 1000 And L > 100 Then
                pasox = 0.1
            Else
                pasox = 1
            End If



            'verifica frontera
            If RadioButton9.Checked Then

                ' The boundary depth comes from the normal depth, from a typed value, or (in the
                ' dx mode) again from the normal depth. Each is passed through FGV_condiciones,
                ' which also gets the profile type.
                yf = FGV_condiciones(yn, y, yc, yn, perf)

            ElseIf RadioButton10.Checked Then

                yf = Val(TextBox23.Text)
                yf = FGV_condiciones(yf, y, yc, yn, perf)

            ElseIf RadioButton8.Checked Then

                ' In the dx mode, a start depth exactly equal to yc is moved 0.005 in the
                ' direction of hy, so the march does not begin at the critical depth. When hy is
                ' 0, y is left as it is.
                If hy > 0 Then
                    If y = yc Then
                        y += 0.005
                    End If
                ElseIf hy < 0 Then
                    If y = yc Then
                        y -= 0.005
                    End If
                End If

                yf = FGV_condiciones(yn, y, yc, yn, perf)

            End If
            ' One hundredth of the depth span between start and boundary. For example, yf = 1.2
            ' and y = 0.8 give 0.004; the sign is applied later from hy.
            pasoy = Abs((yf - y) / 100)

            ' CreateGraphics draws straight onto the control, so the drawing is not kept when the
            ' picture box repaints. This object is disposed at the end of the branch.
            dibujo = PictureBox9.CreateGraphics
            dibujo.Clear(Color.FromArgb(240, 240, 240))
            xce = PictureBox9.Width
            yce = PictureBox9.Height

            DataGridView2.Rows.Clear()


            ' A boundary depth of 0 skips the profile calculation and the chart window; the grid
            ' stays cleared.
            If yf <> 0 Then

                If RadioButton10.Checked Or RadioButton9.Checked Then

                    h = pasoy * hy

                    FGV_dy_Circular(Q, S, n, D, yf, y, Li, h, alpha, theta, perf, dibujo, xce, yce)
                ElseIf RadioButton8.Checked Then

                    h = pasox * hx


                    ' With L = 0 the dx march is skipped, but the chart window is still shown
                    ' below.
                    If L <> 0 Then
                        FGV_dx_Circular(Q, S, n, D, y, L, Li, h, hx, yf, theta, alpha, perf, dibujo, xce, yce)

                    End If
                End If

                graficas.Show()

            End If
            dibujo.Dispose()

        End If

    End Sub

    'pestaña dx y dy cuad 
    Private Sub TextBox24_TextChanged(sender As Object, e As EventArgs) Handles TextBox24.TextChanged
        T = Val(TextBox24.Text)
        ' Pressing Enter anywhere on this tab then fires Button3.
        Me.AcceptButton = Button3

    End Sub

    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        y = Val(TextBox25.Text)
        Me.AcceptButton = Button3

    End Sub

    Private Sub TextBox26_Enter(sender As Object, e As EventArgs) Handles TextBox26.Enter
        If LTrim(TextBox24.Text) <> "" And LTrim(TextBox25.Text) <> "" Then
            ' Fills the shape constant from the entries for T and y only when both are non-blank.
            ' Writing to the box fires its TextChanged handler, which stores k.
            TextBox26.Text = Math.Round(k_Ty_parabola(Val(TextBox24.Text), Val(TextBox25.Text)), 4)
        End If

    End Sub

    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged
        ' Abs drops any sign the user typed.
        k = Abs(Val(TextBox26.Text))
        Me.AcceptButton = Button3
        ' Writing 1 here fires TextBox30_TextChanged, so every change of k also resets alpha to 1.
        TextBox30.Text = 1

    End Sub

    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        S = Val(TextBox27.Text)
        Me.AcceptButton = Button3

        If S > 0 Then
            Label57.Text = "Pendiente positiva"
        ElseIf S < 0 Then
            Label57.Text = "Pendiente negativa"
        Else
            Label57.Text = "Pendiente horizontal"
        End If

    End Sub

    Private Sub TextBox28_TextChanged(sender As Object, e As EventArgs) Handles TextBox28.TextChanged
        Q = Val(TextBox28.Text)
        Me.AcceptButton = Button3
    End Sub

    Private Sub TextBox29_TextChanged(sender As Object, e As EventArgs) Handles TextBox29.TextChanged
        n = Val(TextBox29.Text)
        Me.AcceptButton = Button3

    End Sub

    Private Sub TextBox30_TextChanged(sender As Object, e As EventArgs) Handles TextBox30.TextChanged
        alpha = Val(TextBox30.Text)
        Me.AcceptButton = Button3
    End Sub

    Private Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged
        Li = Val(TextBox33.Text)

    End Sub

    Private Sub TextBox32_Enter(sender As Object, e As EventArgs) Handles TextBox32.Enter
        ' Unchecking first guarantees that setting True raises CheckedChanged, even when the
        ' button was already checked.
        RadioButton12.Checked = False
        RadioButton12.Checked = True
    End Sub

    Private Sub TextBox32_TextChanged(sender As Object, e As EventArgs) Handles TextBox32.TextChanged
        y = Val(TextBox32.Text)

    End Sub

    Private Sub TextBox31_Enter(sender As Object, e As EventArgs) Handles TextBox31.Enter
        RadioButton11.Checked = False
        RadioButton11.Checked = True

        ' Previews the critical depth from the current shared fields, so S, Q, alpha and k must
        ' already hold this tab's values.
        theta = Atan(S)
        kc = (alpha * Q ^ 2) / (g * Cos(theta))
        yc = Parabola_TC(k, kc)

        TextBox31.Text = Math.Round(yc, 4)

    End Sub

    Private Sub TextBox36_Enter(sender As Object, e As EventArgs) Handles TextBox36.Enter
        RadioButton15.Checked = False
        RadioButton15.Checked = True

    End Sub

    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        yf = Val(TextBox36.Text)

    End Sub

    Private Sub TextBox35_Enter(sender As Object, e As EventArgs) Handles TextBox35.Enter

        RadioButton14.Checked = False
        RadioButton14.Checked = True

        ' Same kn as in the calculate handler; it is used only when S > 0.
        kn = Q * n / S ^ 0.5

        If S = 0 Then
            TextBox35.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox35.Text = "No existe"
        Else
            yn = Parabola_TN(k, kn)
            TextBox35.Text = Math.Round(yn, 4)
        End If

    End Sub

    Private Sub TextBox34_Enter(sender As Object, e As EventArgs) Handles TextBox34.Enter
        ' Only set to True here, so no CheckedChanged event is raised if it was already checked.
        RadioButton13.Checked = True

    End Sub

    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs) Handles TextBox34.TextChanged
        L = Val(TextBox34.Text)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        graficas.Close()


        theta = Atan(S)
        kc = (alpha * Q ^ 2) / (g * Cos(theta))
        yc = Parabola_TC(k, kc)

        TextBox31.Text = Math.Round(yc, 4)


        kn = Q * n / S ^ 0.5
        ' Reset to 0 so that with S <= 0 no earlier normal depth feeds the regime and profile
        ' logic.
        yn = 0
        If S = 0 Then
            TextBox35.Text = "Infinito"
        ElseIf S < 0 Then
            TextBox35.Text = "No existe"
        Else
            yn = Parabola_TN(k, kn)
            TextBox35.Text = Math.Round(yn, 4)
        End If

        ' Manning slope at critical depth using the parabolic area and hydraulic radius, rounded
        ' to 6 decimals.
        Sc = Math.Round(((Q / A_yk_parabola(yc, k) _
                     * n / R_Ty_parabola(yc, k) ^ (2 / 3)) ^ 2), 6)


        If RadioButton11.Checked Then
            y = yc
            TextBox31.Text = Math.Round(y, 4)
        ElseIf RadioButton12.Checked Then

            ' y is also written by TextBox25_TextChanged, so with neither option checked the depth
            ' last typed for the shape constant is used.
            y = Val(TextBox32.Text)

        End If

        Li = Val(TextBox33.Text)


        ' The regime is written to Label24, the same label the circular handler uses; the profile
        ' type goes to this tab's Label66.
        If S <= 0 Then
            Label24.Text = ""
        ElseIf Math.Round(yn, 4) > Math.Round(yc, 4) Then
            Label24.Text = "subcrítico"

        ElseIf Math.Round(yn, 4) < Math.Round(yc, 4) Then
            Label24.Text = "supercrítico"

        Else
            Label24.Text = "crítico"
        End If


        perf = tipo_perfil(Math.Round(yn, 4), Math.Round(yc, 4), Math.Round(y, 4), S)

        Label66.Text = perf

        If perf = "M1" Or perf = "C1" Or perf = "S1" Then
            PictureBox11.Image = ImageList3.Images.Item(2)

        ElseIf perf = "M3" Or perf = "C3" Or perf = "S3" Or perf = "H3" Or perf = "A3" Then
            PictureBox11.Image = ImageList3.Images.Item(3)

        ElseIf perf = "M2" Or perf = "A2" Or perf = "H2" Then
            PictureBox11.Image = ImageList3.Images.Item(4)
        ElseIf perf = "C2" Then
            PictureBox11.Image = ImageList3.Images.Item(5)
        ElseIf perf = "S2" Then
            PictureBox11.Image = ImageList3.Images.Item(1)
        Else
            PictureBox11.Image = ImageList3.Images.Item(0)
        End If


        hx = direccion_hx(yn, yc, y, S, perf)
        hy = direccion_hy(yn, yc, y, S, perf)


        If hx = -1 Then
            flecha = 0

        ElseIf hx = 1 Then
            flecha = 1
        Else
            flecha = 2
        End If

        PictureBox10.Image = ImageList1.Images.Item(flecha)


        L = Val(TextBox34.Text)
        If L <= 10 Then
            pasox = 0.001
        ElseIf L <= 100 And L > 10 Then
            pasox = 0.01
        ElseIf L <= 1000 And L > 100 Then
            pasox = 0.1
        Else
            pasox = 1
        End If


        'verifica frontera
        If RadioButton14.Checked Then

            yf = FGV_condiciones(yn, y, yc, yn, perf)

        ElseIf RadioButton15.Checked Then
            yf = Val(TextBox36.Text)
            ' The typed boundary depth is passed through FGV_condiciones rather than used
            ' directly.
            yf = FGV_condiciones(yf, y, yc, yn, perf)

        ElseIf RadioButton13.Checked Then

            ' Same 0.005 nudge away from the critical depth as on the circular tab, applied only
            ' in the dx mode.
            If hy > 0 Then
                If y = yc Then
                    y += 0.005
                End If
            ElseIf hy < 0 Then
                If y = yc Then
                    y -= 0.005
                End If
            End If

            yf = FGV_condiciones(yn, y, yc, yn, perf)

        End If
        pasoy = Abs((yf - y) / 100)

        dibujo = PictureBox12.CreateGraphics
        dibujo.Clear(Color.FromArgb(240, 240, 240))
        xce = PictureBox12.Width
        yce = PictureBox12.Height

        DataGridView3.Rows.Clear()


        If yf <> 0 Then

            If RadioButton15.Checked Or RadioButton14.Checked Then

                h = pasoy * hy

                ' Unlike the circular routine, the profile type is not passed to the parabolic dy
                ' routine.
                FGV_dy_parabola(Q, S, n, k, yf, y, Li, h, alpha, theta, dibujo, xce, yce)

            ElseIf RadioButton13.Checked Then

                h = pasox * hx

                If L <> 0 Then
                    FGV_dx_parabola(Q, S, n, k, y, L, Li, h, hx, yf, theta, alpha, dibujo, xce, yce)

                End If
            End If

            graficas.Show()
        End If
        dibujo.Dispose()

    End Sub
    'fin de la pestaña cuadrática

    'inicio de la pestaña de herradura

    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged
        ' D is the same field the circular tab uses, so a diameter typed here replaces the
        ' circular one.
        D = Val(TextBox37.Text)
        Me.AcceptButton = Button4

    End Sub

    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        ' Unlike the other inputs, this box does not change AcceptButton.
        S = Val(TextBox38.Text)

        If S > 0 Then
            Label78.Text = "Pendiente positiva"
        ElseIf S < 0 Then
            Label78.Text = "Pendiente negativa"
        Else
            Label78.Text = "Pendiente horizontal"
        End If

    End Sub

    Private Sub TextBox39_TextChanged(sender As Object, e As EventArgs) Handles TextBox39.TextChanged
        Q = Val(TextBox39.Text)
        Me.AcceptButton = Button4

    End Sub

    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        n = Val(TextBox40.Text)
        Me.AcceptButton = Button4

    End Sub

    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        alpha = Val(TextBox41.Text)
        Me.AcceptButton = Button4

    End Sub

    Private Sub TextBox44_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged
        Li = Val(TextBox44.Text)

    End Sub

    Private Sub TextBox43_Enter(sender As Object, e As EventArgs) Handles TextBox43.Enter
        RadioButton17.Checked = False
        RadioButton17.Checked = True

    End Sub

    Private Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        y = Val(TextBox43.Text)

    End Sub

    Private Sub TextBox42_Enter(sender As Object, e As EventArgs) Handles TextBox42.Enter
        RadioButton16.Checked = False
        RadioButton16.Checked = True

        theta = Atan(S)
        kc = (alpha * Q ^ 2) / (g * Cos(theta))
        ' Previews the critical depth for the horseshoe section, using the same kc formula as the
        ' other tabs.
        yc = Herradura_TC(D, kc)

        TextBox42.Text = Math.Round(yc, 4)

    End Sub
    Private Sub TextBox47_Enter(sender As Object, e As EventArgs) Handles TextBox47.Enter
        RadioButton20.Checked = False
        RadioButton20.Checked = True

    End Sub

    Private Sub TextBox47_TextChanged(sender As Object, e As EventArgs) Handles TextBox47.TextChanged
        ' The typed boundary depth goes into the shared yf field.
        yf = Val(TextBox47.Text)

    End Sub


End Class
