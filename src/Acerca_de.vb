''' <summary>
''' Closes the about window when its only button is clicked.
''' </summary>
Public Class Acerca_de

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
