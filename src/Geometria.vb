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
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox19.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox20.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox21.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox22.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox23_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox23.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox24.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox25_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox25.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub TextBox26_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox26.KeyPress
        If (Asc(e.KeyChar) <> 46) And (Asc(e.KeyChar) <> &HD) And (Asc(e.KeyChar) <> &H8) And (Asc(e.KeyChar) <> &H16) And (Asc(e.KeyChar) <> &H3) Then 'no es número?
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub

End Class
