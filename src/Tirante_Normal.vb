''' <summary>
''' Form that finds the normal depth from Manning's relation for four section shapes. Each button
''' first calls Kn_de, which either fills kn or writes a message into the result box and stops the
''' calculation. Then the section's bisection routine runs. For circular and horseshoe sections a
''' second, upper depth may also exist, and the user chooses which one to show.
''' </summary>
Public Class Tirante_Normal
    ''' <summary>
    ''' kn = Q·n/S^0.5, as FGV computes it. S = 0 shows "Infinito" and S &lt; 0 "No existe" in the
    ''' result box, and then False is returned so that no depth is computed.
    ''' </summary>
    Private Function Kn_de(S As Double, Q As Double, n As Double, resultado As TextBox, ByRef kn As Double) As Boolean
        If S = 0 Then
            resultado.Text = "Infinito"
        ElseIf S < 0 Then
            resultado.Text = "No existe"
        Else
            ' Q = 2, n = 0.015 and S = 0.0004 give kn = 0.03 / 0.02 = 1.5.
            kn = Q * n / (S ^ 0.5)
            Return True
        End If
        ' kn is left untouched on this path, so callers must not use it when False comes back.
        Return False
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim kn As Double
        If Kn_de(Val(TextBox4.Text), Val(TextBox5.Text), Val(TextBox6.Text), TextBox7, kn) Then
            TextBox7.Text = Math.Round(Trapecial_TN(Val(TextBox1.Text), Val(TextBox2.Text), Val(TextBox3.Text), kn), 4)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim kn, D, yn, ysup As Double
        D = Val(TextBox15.Text)
        If Kn_de(Val(TextBox16.Text), Val(TextBox17.Text), Val(TextBox18.Text), TextBox19, kn) Then
            yn = Circular_TN(D, kn)
            ' A result of -2 marks no solution, so the box keeps its previous text.
            If yn = -2 Then Exit Sub
            ' Near the crown the same discharge passes at a second, upper depth.
            ysup = Circular_sup_TN(D, kn)
            ' AndAlso means the user is asked only when an upper depth exists; when Opcion1
            ' returns False, the upper depth is shown.
            If ysup <> -2 AndAlso Not Alerta_2_Opciones.Opcion1() Then yn = ysup
            TextBox19.Text = Math.Round(yn, 4)
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim kn As Double
        If Kn_de(Val(TextBox28.Text), Val(TextBox29.Text), Val(TextBox30.Text), TextBox31, kn) Then
            TextBox31.Text = Math.Round(Parabola_TN(Val(TextBox27.Text), kn), 4)
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim kn, D, yn, ysup As Double
        D = Val(TextBox38.Text)
        If Kn_de(Val(TextBox39.Text), Val(TextBox40.Text), Val(TextBox41.Text), TextBox42, kn) Then
            yn = Herradura_TN(D, kn)
            If yn = -2 Then Exit Sub
            ysup = Herradura_sup_TN(D, kn)
            If ysup <> -2 AndAlso Not Alerta_2_Opciones.Opcion1() Then yn = ysup
            TextBox42.Text = Math.Round(yn, 4)
        End If
    End Sub

    Private Sub Manning_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button4.Click, Button6.Click, Button8.Click
        Manning.Show()
    End Sub
End Class
