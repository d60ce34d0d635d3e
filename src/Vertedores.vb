Partial Public Class Vertedores
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The save and load handlers both branch on this control's SelectedTab, so the visible tab
    ''' decides which inputs are written or read.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Showing this dialog writes nothing by itself; the file is written in SaveFileDialog1_FileOk,
    ''' which runs only once the user confirms a file name.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' The file is read in OpenFileDialog1_FileOk, which runs only after the user picks a file and
    ''' confirms.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each tab's calculate button becomes the form's AcceptButton when one of that tab's inputs
    ''' changes, so Enter runs the tab that was edited last.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ComboBox1's list items are the only angle values its handler turns into theta.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These fields are shared by every tab. Each TextChanged handler overwrites one of them, so a
    ''' button uses the last value typed anywhere: h typed on the triangular tab is what the
    ''' rectangular button sees if its own h box was not edited since.
    ''' </summary>
    Dim b, Br, h, w, theta, D, a, mu, Q, co, c, phi As Double
    ''' <summary>
    ''' sqrt(2 * g) is 4.42945 with this value, the factor shared by the rectangular, combined and
    ''' proportional flow formulas.
    ''' </summary>
    Dim g As Double = 9.81

#Region "RECTANGULAR"
    ''' <summary>
    ''' This runs on every keystroke, so b always matches the box text; clearing the box sets b to
    ''' 0.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Val reads only the leading numeric part, always with '.' as the decimal mark, and gives
        ' 0 for an empty box. Setting AcceptButton makes Enter run this tab's calculation.
        b = Val(TextBox1.Text)
        Me.AcceptButton = Button1
    End Sub

    ''' <summary>
    ''' Br is the divisor in every rectangular and combined coefficient formula, so its value
    ''' affects every branch that uses b / Br.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Br = Val(TextBox2.Text)
        Me.AcceptButton = Button1
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        h = Val(TextBox3.Text)
        Me.AcceptButton = Button1
    End Sub

    ''' <summary>
    ''' w enters only the first, second and fourth coefficient formulas; the third ignores it beyond
    ''' its range check.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        w = Val(TextBox4.Text)
        Me.AcceptButton = Button1
    End Sub

    ''' <summary>
    ''' theta is also written by both angle combos, so the inclination used by Button1 is whichever
    ''' of the three set it last.
    ''' </summary>
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        theta = Val(TextBox5.Text)
        Me.AcceptButton = Button1
    End Sub

    ''' <summary>
    ''' The method picks a discharge coefficient mu from the first matching range branch, scales it
    ''' by co, then applies the sharp-crested formula Q = (2/3)·sqrt(2g)·mu·b·h^1.5.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Correction factor for the weir's inclination. For example, theta = 90 gives 1.1951 −
        ' 0.1951 = 1.0, and theta = 0 gives 1.1951.
        co = 1.1951 - 0.3902 * theta / 180

        ' The ranges of these branches overlap and the first match wins. Reordering the branches
        ' changes which experimental formula is used for the same inputs.
        If (0.1 <= h And h <= 0.6) And (0.5 <= b And b <= 2) And (0.2 <= w And w <= 1.13) Then

            ' For example, h = 0.3, b = 1, B = 2 and w = 0.5 give (0.6075 − 0.0225 + 0.01367)·(1 +
            ' 0.1375·0.1406) = 0.59867·1.01934 ≈ 0.6102.
            mu = (0.6075 - 0.045 * (Br - b) / Br + 0.0041 / h) * (1 + 0.55 * ((b / Br) ^ 2) * ((h / (h + w)) ^ 2))

        ElseIf (0.025 <= h And h <= 0.8) And b <= 0.3 * Br And 0.3 <= w Then

            ' This branch is reached only when the first fails, and it has no lower bound on b,
            ' only b ≤ 0.3·B; with b = 0.3 and B = 1, b/B = 0.3 and the constant term is 0.578 +
            ' 0.00333.
            mu = (0.578 + 0.037 * ((b / Br) ^ 2) + (3.615 - 3 * ((b / Br) ^ 2)) / (1000 * h + 1.6)) * (1 + 0.5 * ((b / Br) ^ 4) * ((h / (h + w)) ^ 2))

        ElseIf (0.075 <= h And h <= 0.6) And (0.3 <= b) And (0.3 <= w) Then

            ' Here mu depends only on b/B, not on h or w; for example, b/B = 0.5 gives 0.616·(1 −
            ' 0.05) = 0.5852.
            mu = 0.616 * (1 - (b / (10 * Br)))

        ElseIf (0.1 <= h And h <= 0.8) And (0.3 <= b) And (0.6 <= w) Then

            ' Any input with 0.1 ≤ h ≤ 0.6, b ≥ 0.3 and w ≥ 0.6 already matched the third branch,
            ' so this formula is used only for 0.6 < h ≤ 0.8.
            mu = (0.60358 + 0.0813 * (h + 0.011) / w) * (1 + (0.0011 / h)) ^ 1.5

        Else
            ' Leaving here keeps the previous results in TextBox6 and TextBox7.
            MsgBox("Fuera de rango de las ecuaciones experimentales.")
            ' Exiting here skips the B < b check below, so only the range message is shown for
            ' out-of-range inputs.
            Exit Sub
        End If

        ' This check runs after mu has been computed. When B < b, co is not applied and the shown
        ' results stay as they were.
        If Br < b Then
            MsgBox("La base del canal (B), no puede ser menor que la base del vertedor (b).")

        Else

            ' The displayed coefficient already includes the inclination factor, and that same
            ' value feeds Q.
            mu = mu * co
            ' Continuing the first-branch example with theta = 90 (co = 1), Q =
            ' 2.95297·0.6102·1·0.3^1.5 = 1.80203·0.16432 ≈ 0.2961.
            Q = (2 / 3) * Math.Sqrt(2 * g) * mu * b * (h ^ (1.5))

            ' Rounding applies only to the text shown; mu and Q keep full precision in the shared
            ' fields.
            TextBox6.Text = Math.Round(mu, 4)
            TextBox7.Text = Math.Round(Q, 6)

        End If

    End Sub


#End Region

#Region "TRIANGULAR"

    ''' <summary>
    ''' Writing the shared h here also changes the head used by the rectangular, combined, circular
    ''' and proportional buttons until their own boxes are edited again.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        h = Val(TextBox8.Text)
        Me.AcceptButton = Button2
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        w = Val(TextBox9.Text)
        Me.AcceptButton = Button2
    End Sub

    ''' <summary>
    ''' This handler does not set AcceptButton, so picking an angle leaves Enter bound to whichever
    ''' button was set before.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' ComboBox1 rejects typing, so Text is only ever a list item. Any item other than these
        ' three leaves theta unchanged.
        If ComboBox1.Text = "90" Then
            theta = 90
        ElseIf ComboBox1.Text = "60" Then
            theta = 60
        ElseIf ComboBox1.Text = "45" Then
            theta = 45
        End If

    End Sub

    ''' <summary>
    ''' Unlike the rectangular and combined buttons, this one has no range check, so it always
    ''' overwrites both result boxes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Math.Tan takes radians, so half the angle is converted from degrees. For example, theta
        ' = 90 and h = 1 give tan(45°) = 1 and c = 1.32.
        c = 1.32 * Math.Tan(theta / 2 * Math.PI / 180) / (h ^ 0.03)
        ' Because of Abs, the sign of c does not affect Q.
        Q = Math.Abs(c) * (h ^ 2.5)

        ' For example, theta = 90 and h = 0.25 give h^0.03 = 0.95926, c = 1.32 / 0.95926 = 1.37606
        ' and Q = 1.37606·0.03125 ≈ 0.043.
        TextBox10.Text = Math.Round(c, 4)
        TextBox11.Text = Math.Round(Q, 6)

    End Sub

#End Region

#Region "Combinado"
    ''' <summary>
    ''' The combined tab writes the same shared b, Br, h and w as the rectangular tab, so the two
    ''' tabs overwrite each other's values.
    ''' </summary>
    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        b = Val(TextBox12.Text)
        Me.AcceptButton = Button3
    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        Br = Val(TextBox13.Text)
        Me.AcceptButton = Button3
    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs) Handles TextBox14.TextChanged
        h = Val(TextBox14.Text)
        Me.AcceptButton = Button3
    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        w = Val(TextBox15.Text)
        Me.AcceptButton = Button3
    End Sub

    ''' <summary>
    ''' As with ComboBox1, only the items "90", "60" and "45" change theta; the value then also
    ''' feeds Button1's inclination factor.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "90" Then
            theta = 90
        ElseIf ComboBox2.Text = "60" Then
            theta = 60
        ElseIf ComboBox2.Text = "45" Then
            theta = 45
        End If
    End Sub

    ''' <summary>
    ''' The method computes mu from the range branches, stops with cleared results if none matches,
    ''' and otherwise adds a triangular term built from theta to the rectangular flow.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' These are the same range branches and formulas as the rectangular weir, without the
        ' inclination factor co.
        If (0.1 <= h And h <= 0.6) And (0.5 <= b And b <= 2) And (0.2 <= w And w <= 1.13) Then

            ' These four formulas repeat the ones in Button1_Click; a change made to only one copy
            ' makes the two tabs give different mu for the same inputs.
            mu = (0.6075 - 0.045 * (Br - b) / Br + 0.0041 / h) * (1 + 0.55 * ((b / Br) ^ 2) * ((h / (h + w)) ^ 2))

        ElseIf (0.025 <= h And h <= 0.8) And b <= 0.3 * Br And 0.3 <= w Then

            mu = (0.578 + 0.037 * ((b / Br) ^ 2) + (3.615 - 3 * ((b / Br) ^ 2)) / (1000 * h + 1.6)) * (1 + 0.5 * ((b / Br) ^ 4) * ((h / (h + w)) ^ 2))

        ElseIf (0.075 <= h And h <= 0.6) And (0.3 <= b) And (0.3 <= w) Then

            mu = 0.616 * (1 - (b / (10 * Br)))

        ElseIf (0.1 <= h And h <= 0.8) And (0.3 <= b) And (0.6 <= w) Then

            mu = (0.60358 + 0.0813 * (h + 0.011) / w) * (1 + (0.0011 / h)) ^ 1.5

        Else
            ' Unlike Button1, this path does not exit early; the sentinel below carries the
            ' out-of-range case to the display step.
            MsgBox("Fuera de rango de las ecuaciones experimentales.")
            ' −999999 marks the out-of-range case, so the result boxes below are cleared instead
            ' of showing stale numbers.
            mu = -999999
        End If

        If mu = -999999 Then

            TextBox16.Text = ""
            TextBox17.Text = ""
            TextBox18.Text = ""
        Else

            ' This is the same c formula as Button2_Click, so theta = 90 and h = 1 again give c =
            ' 1.32.
            c = 1.32 * Math.Tan(theta / 2 * Math.PI / 180) / (h ^ 0.03)
            ' The combined flow is the rectangular term plus the triangular term, both evaluated
            ' at the same head h.
            Q = (2 / 3) * Math.Sqrt(2 * g) * mu * b * (h ^ (1.5)) + Math.Abs(c) * (h ^ 2.5)

            ' c is shown here to 6 decimals, while the triangular tab rounds c to 4.
            TextBox16.Text = Math.Round(mu, 4)
            TextBox17.Text = Math.Round(c, 6)
            TextBox18.Text = Math.Round(Q, 6)

        End If
    End Sub
#End Region

#Region "Circular"

    ''' <summary>
    ''' D is used both as a divisor and as the base of D^2.5, so an empty box (D = 0) makes h / D
    ''' and 0.041·h / D infinite or undefined.
    ''' </summary>
    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles TextBox19.TextChanged
        D = Val(TextBox19.Text)
        Me.AcceptButton = Button4
    End Sub

    Private Sub TextBox20_TextChanged(sender As Object, e As EventArgs) Handles TextBox20.TextChanged
        h = Val(TextBox20.Text)
        Me.AcceptButton = Button4
    End Sub

    ''' <summary>
    ''' The circular method has no range check; it computes mu and phi from h and D, then Q =
    ''' phi·mu·D^2.5.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An h of 0, which an empty box produces, makes D / (110 * h) infinite, and that carries
        ' into Q.
        mu = 0.555 + (D / (110 * h)) + (0.041 * h / D)
        ' phi depends only on h/D. For example, h/D = 1 gives 10.12 − 2.66 = 7.46.
        phi = 10.12 * ((h / D) ^ 1.975) - 2.66 * ((h / D) ^ 3.78)

        ' For example, D = 0.5 and h = 0.5 give mu = 0.555 + 0.00909 + 0.041 = 0.60509, phi = 7.46
        ' and Q = 7.46·0.60509·0.17678 ≈ 0.798.
        Q = phi * mu * (D ^ 2.5)

        TextBox21.Text = Math.Round(phi, 6)
        TextBox22.Text = Math.Round(mu, 6)
        TextBox23.Text = Math.Round(Q, 6)
    End Sub

#End Region

#Region "Proporcional"
    ''' <summary>
    ''' a enters Q only through its square root, so a value of 0 gives Q = 0 whenever h is in range.
    ''' </summary>
    Private Sub TextBox24_TextChanged(sender As Object, e As EventArgs) Handles TextBox24.TextChanged
        a = Val(TextBox24.Text)
        Me.AcceptButton = Button5
    End Sub

    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        h = Val(TextBox25.Text)
        Me.AcceptButton = Button5
    End Sub

    ''' <summary>
    ''' mu comes from one of three fits in h, chosen by the first matching range; the sentinel then
    ''' decides whether Q is computed and shown.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The branches are tested in order, so the third one is only reached for 0.61 < h ≤ 0.915.
        ' Heads below 0.061 or above 0.915 fall to Else.
        If h >= 0.061 And h <= 0.244 Then

            ' For example, h = 0.1 gives −0.00955 + 0.05778 − 0.12678 + 0.714 ≈ 0.6355.
            mu = (-9.545586 * (h ^ 3)) + (5.778017 * (h ^ 2)) - (1.26776 * h) + 0.714

        ElseIf (h > 0.244) And (h <= 0.61) Then

            ' For example, h = 0.5 gives 0.00004 + 0.00321 + 0.60403 ≈ 0.6073.
            mu = (0.000141 * (h ^ 2)) + (0.006428 * h) + 0.604026

        ElseIf (h > 0.061) And (h <= 0.915) Then

            ' For example, h = 0.8 gives 0.00516 + 0.60510 ≈ 0.6103.
            mu = (0.006452 * h) + 0.605097

        Else

            MsgBox("Fuera de rango.")
            ' This sentinel clears both result boxes below.
            mu = -999999

        End If

        If mu = -999999 Then
            TextBox26.Text = ""
            TextBox27.Text = ""
        Else
            ' Q grows with the square root of a and linearly with h.
            Q = Math.PI * Math.Sqrt(2 * g) * mu * (a ^ 0.5) * h

            ' For example, a = 0.25 and h = 0.5 (mu ≈ 0.60728) give Q = π·4.42945·0.60728·0.5·0.5
            ' ≈ 2.1126.
            TextBox26.Text = Math.Round(mu, 6)
            TextBox27.Text = Math.Round(Q, 6)
        End If


    End Sub
#End Region

    ''' <summary>
    ''' Show is non-modal, so it returns at once and this form stays usable while the about form is
    ''' open.
    ''' </summary>
    Private Sub AcercaDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Acerca_de.Show()
    End Sub

    Private Sub CalculadoraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculadoraToolStripMenuItem.Click
        ' Shell starts the program at this fixed path and returns without waiting for it to close;
        ' NormalFocus opens its window normally with focus.
        Shell("C:\WINDOWS\system32\calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuardarToolStripMenuItem.Click
        ' The DialogResult is not checked here because all the work happens in the FileOk handler.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbrirToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' One section is written for the selected tab: a title, the input label/value pairs, a results
    ''' header and the result pairs. If no branch matches, the file is still created but stays
    ''' empty.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' StreamWriter creates the file, or overwrites it if it already exists.
        Dim wstream As New System.IO.StreamWriter(SaveFileDialog1.FileName)
        ' Each tab writes its own inputs and results.
        If TabControl2.SelectedTab Is TabPage5 Then
            wstream.Write("*******Vertedor Rectangular************" + vbCrLf)
            ' Each label is followed by its value on the next line. The loader below depends on
            ' this exact line order.
            wstream.Write("Base del vertedor (b), m         " + vbCrLf + TextBox1.Text + vbCrLf)
            wstream.Write("Base del canal (B), m            " + vbCrLf + TextBox2.Text + vbCrLf)
            wstream.Write("Carga del vertedor (h), m        " + vbCrLf + TextBox3.Text + vbCrLf)
            wstream.Write("Altura del vertedor (w), m       " + vbCrLf + TextBox4.Text + vbCrLf)
            wstream.Write("Inclinación del vertedor, grados " + vbCrLf + TextBox5.Text + vbCrLf)
            wstream.Write("**************Resultados**************" + vbCrLf)
            ' The result lines are saved as the text currently shown, even if the inputs changed
            ' after the last calculation; the loader never reads them.
            wstream.Write("Coeficiente de descarga (cd)      " + vbCrLf + TextBox6.Text + vbCrLf)
            wstream.Write("Gasto (Q), m^3/s                  " + vbCrLf + TextBox7.Text + vbCrLf)
        ElseIf TabControl2.SelectedTab Is TabPage6 Then
            ' The triangular layout is title, then h, w and angle pairs, matching the six ReadLine
            ' calls in the loader's TabPage6 branch.
            wstream.Write("*******Vertedor Triangular************" + vbCrLf)
            wstream.Write("Carga del vertedor (h), m        " + vbCrLf + TextBox8.Text + vbCrLf)
            wstream.Write("Altura del vertedor (w), m       " + vbCrLf + TextBox9.Text + vbCrLf)
            wstream.Write("Ángulo del vertedor (θ), grados  " + vbCrLf + ComboBox1.Text + vbCrLf)
            wstream.Write("**************Resultados**************" + vbCrLf)
            wstream.Write("Coeficiente (C)                   " + vbCrLf + TextBox10.Text + vbCrLf)
            wstream.Write("Gasto (Q), m³/s                   " + vbCrLf + TextBox11.Text + vbCrLf)
        ElseIf TabControl2.SelectedTab Is TabPage7 Then
            ' Five label/value pairs follow this title, and the loader's TabPage7 branch reads
            ' them in this order.
            wstream.Write("*******Vertedor Trapecial************" + vbCrLf)
            wstream.Write("Base del vertedor (b), m         " + vbCrLf + TextBox12.Text + vbCrLf)
            wstream.Write("Base del canal (B), m            " + vbCrLf + TextBox13.Text + vbCrLf)
            wstream.Write("Carga del vertedor (h), m        " + vbCrLf + TextBox14.Text + vbCrLf)
            wstream.Write("Altura del vertedor (w), m       " + vbCrLf + TextBox15.Text + vbCrLf)
            wstream.Write("Ángulo del vertedor (θ), grados  " + vbCrLf + ComboBox2.Text + vbCrLf)
            wstream.Write("**************Resultados**************" + vbCrLf)
            wstream.Write("Coef. de descarga (μ)             " + vbCrLf + TextBox16.Text + vbCrLf)
            wstream.Write("Coeficiente (C)                   " + vbCrLf + TextBox17.Text + vbCrLf)
            wstream.Write("Gasto (Q), m³/s                   " + vbCrLf + TextBox18.Text + vbCrLf)
        ElseIf TabControl2.SelectedTab Is TabPage8 Then
            ' The circular section holds only two input pairs, D then h, before the results.
            wstream.Write("*******Vertedor Circular************" + vbCrLf)
            wstream.Write("Diámetro (D), m                  " + vbCrLf + TextBox19.Text + vbCrLf)
            wstream.Write("Carga del vertedor (h), m        " + vbCrLf + TextBox20.Text + vbCrLf)
            wstream.Write("**************Resultados**************" + vbCrLf)
            wstream.Write("Coeficiente (φ)                   " + vbCrLf + TextBox21.Text + vbCrLf)
            wstream.Write("Coef. de descarga (μ)             " + vbCrLf + TextBox22.Text + vbCrLf)
            wstream.Write("Gasto (Q), m³/s                   " + vbCrLf + TextBox23.Text + vbCrLf)
        ElseIf TabControl2.SelectedTab Is TabPage9 Then
            ' The proportional section stores a before h, and the loader assigns them in that same
            ' order.
            wstream.Write("*******Vertedor Proporcional************" + vbCrLf)
            wstream.Write("Parámetro (a), m                 " + vbCrLf + TextBox24.Text + vbCrLf)
            wstream.Write("Carga del vertedor (h), m        " + vbCrLf + TextBox25.Text + vbCrLf)
            wstream.Write("**************Resultados**************" + vbCrLf)
            wstream.Write("Coef. de descarga (μ)             " + vbCrLf + TextBox26.Text + vbCrLf)
            wstream.Write("Gasto (Q), m³/s                   " + vbCrLf + TextBox27.Text + vbCrLf)
        End If
        ' Close flushes the buffered text to disk and releases the file; until then the file may
        ' be incomplete.
        wstream.Close()
    End Sub

    ''' <summary>
    ''' The branch is chosen by the currently selected tab, not by the file's title line, so the
    ''' file must have the layout that this tab's save branch writes.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim rstream As New System.IO.StreamReader(OpenFileDialog1.FileName)
        ' The loader follows the save layout: title line, then alternating label and value lines.
        ' Only the inputs are restored, and results must be recalculated.
        If TabControl2.SelectedTab Is TabPage5 Then
            ' This skips the title line and then the label of b.
            rstream.ReadLine()
            rstream.ReadLine()

            ' Each assignment fires TextChanged, which refreshes the matching shared field.
            TextBox1.Text = rstream.ReadLine
            ' Each skipped ReadLine drops the label line that precedes the next value.
            rstream.ReadLine()
            TextBox2.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox3.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox4.Text = rstream.ReadLine
            rstream.ReadLine()
            ' Restoring TextBox5 sets theta through its TextChanged handler, which also feeds the
            ' rectangular inclination factor.
            TextBox5.Text = rstream.ReadLine

        ElseIf TabControl2.SelectedTab Is TabPage6 Then
            rstream.ReadLine()
            rstream.ReadLine()
            TextBox8.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox9.Text = rstream.ReadLine
            rstream.ReadLine()
            ' When the read text equals a list item that differs from the current selection,
            ' SelectedIndexChanged fires and sets theta from it.
            ComboBox1.SelectedItem = rstream.ReadLine
        ElseIf TabControl2.SelectedTab Is TabPage7 Then
            rstream.ReadLine()
            rstream.ReadLine()
            TextBox12.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox13.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox14.Text = rstream.ReadLine
            rstream.ReadLine()
            TextBox15.Text = rstream.ReadLine
            rstream.ReadLine()
            ' As on the triangular tab, the angle is restored by selecting the matching combo
            ' item, which updates theta through ComboBox2's handler.
            ComboBox2.SelectedItem = rstream.ReadLine
        ElseIf TabControl2.SelectedTab Is TabPage8 Then
            rstream.ReadLine()
            rstream.ReadLine()
            TextBox19.Text = rstream.ReadLine
            rstream.ReadLine()
            ' h is the last value read; the three result lines after it stay unread.
            TextBox20.Text = rstream.ReadLine
        ElseIf TabControl2.SelectedTab Is TabPage9 Then
            rstream.ReadLine()
            rstream.ReadLine()
            TextBox24.Text = rstream.ReadLine
            rstream.ReadLine()
            ' After this line the reader still has the results header and result lines, which are
            ' ignored before Close.
            TextBox25.Text = rstream.ReadLine
        End If

        ' Close releases the file so it can be saved over again from this form.
        rstream.Close()
    End Sub

#Region "Text Box KeyPress"
    ''' <summary>
    ''' Because '-' is blocked, negative values cannot be typed. Several '.' can be entered, and Val
    ''' then stops at the second one, so "1.2.3" gives 1.2.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' The allowed codes are 46 '.', 13 Enter, 8 Backspace, 22 Ctrl+V and 3 Ctrl+C. Every other
        ' non-numeric key is swallowed. Pasted text bypasses this filter, and Val keeps only its
        ' leading number.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            ' Char.IsNumber accepts any Unicode numeric character, not only 0–9, so such
            ' characters pass this filter even though Val does not read them as digits.
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same key filter is repeated for every numeric input box; a change to the allowed keys
    ''' must be made in each handler.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The angle box uses the same filter, so a fractional inclination such as 67.5 can be typed.
    ''' </summary>
    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox9_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combined tab's inputs share the rectangular tab's key rules.
    ''' </summary>
    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox15_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The circular tab's D and h boxes use the same filter, so neither can hold a negative value
    ''' typed from the keyboard.
    ''' </summary>
    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The proportional tab's a and h boxes use the same filter; a pasted value still reaches Val
    ''' unfiltered.
    ''' </summary>
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every key is swallowed, including Backspace, so the angle can change only through the list
    ''' or the loader's SelectedItem assignment.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        ' Blocking typing limits the angle to the list items.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' ComboBox2 is locked the same way, so theta on the combined tab always comes from its list.
    ''' </summary>
    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        e.Handled = True
    End Sub
#End Region

End Class
