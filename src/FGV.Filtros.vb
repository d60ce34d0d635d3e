Partial Public Class FGV
    Inherits Form

    ''' <summary>
    ''' Cancels every key except digits, '.', Enter, Backspace and codes 22 and 3. Keys.Enter and
    ''' Keys.Back match Asc because their values, 13 and 8, equal those character codes.
    ''' </summary>
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress, TextBox1.KeyPress, TextBox2.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress, TextBox13.KeyPress, TextBox15.KeyPress, TextBox16.KeyPress, TextBox17.KeyPress, TextBox19.KeyPress, TextBox20.KeyPress, TextBox21.KeyPress, TextBox23.KeyPress
        ' Each test is joined with And, so all of them are evaluated, and a key is let through
        ' when it equals any allowed code or is numeric. Only the key just pressed is tested, not
        ' the text it would produce, so a second '.' or a '.' in first place can still be typed.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            ' The rejected key is dropped without any message or sound from this handler.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same test as the TextBox24 handler, but in a handler of its own. TextBox25 is the parabolic
    ''' tab's depth (y) in the saved report, so any change to the allowed keys has to be copied here
    ''' as well.
    ''' </summary>
    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        ' Without 45 in the list, a minus sign cannot be typed here.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox26 is the parabolic constant k in the report. It gets the plain filter, so no minus
    ''' sign is accepted.
    ''' </summary>
    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Also lets 45, the minus sign, through, as does TextBox38, so a negative value can be typed.
    ''' </summary>
    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress, TextBox3.KeyPress, TextBox14.KeyPress
        ' The minus sign is accepted at any position, not only first. These are the slope boxes:
        ' TextBox3 on the trapezoidal tab, TextBox14 on the circular tab and TextBox27 on the
        ' parabolic tab, going by the labels SaveFileDialog1_FileOk writes next to them.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 45) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        ' TextBox28 is the parabolic tab's flow Q in the report.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        ' TextBox29 is the parabolic tab's Manning n.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        ' TextBox30 is the parabolic tab's Coriolis coefficient alpha.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox33_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        ' OpenFileDialog1_FileOk reads TextBox33 back as the last box of the parabolic tab, the
        ' initial location Li.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox34_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        ' Plain digits-and-point filter, the same as TextBox24's.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        ' Plain digits-and-point filter, the same as TextBox24's.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox37_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        ' TextBox37 is the horseshoe diameter D. Button4_Click refuses any depth above it.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox38_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox38.KeyPress
        ' TextBox38 is the horseshoe tab's slope. Allowing 45 lets a negative slope be entered,
        ' which is the case where Button4_Click shows "No existe" for the normal depth and leaves
        ' the regime label empty.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 45) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox39_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox39.KeyPress
        ' TextBox39 is the horseshoe flow Q.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox40_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox40.KeyPress
        ' TextBox40 is the horseshoe Manning n.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox41_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox41.KeyPress
        ' TextBox41 is the horseshoe alpha.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox43_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        ' TextBox43 is the initial depth. Button4_Click and TextBox46_Enter read it with Val when
        ' RadioButton17 is checked.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox44_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        ' TextBox44 is the initial location Li, which Button4_Click reads with Val.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox45_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox45.KeyPress
        ' TextBox45 is the length L. Button4_Click picks the step from it: L of 10 or less gives
        ' 0.001, up to 100 gives 0.01, up to 1000 gives 0.1, and anything above gives 1.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox47_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox47.KeyPress
        ' TextBox47 is the final depth used when RadioButton20 is checked. Button4_Click passes it
        ' through FGV_condiciones first, and a result of 0 skips the integration.
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> Keys.Enter) And (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 22) And (Asc(e.KeyChar) <> 3) And Not Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

End Class
