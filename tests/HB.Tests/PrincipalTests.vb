''' <summary>
''' Builds a fresh main window and checks its caption and the trimmed, sorted captions of its eight
''' buttons.
''' </summary>
Public Class PrincipalTests
    <Fact>
    Public Sub MainWindowHasTitleAndEightButtons()
        Using f As New Principal()
            Assert.Equal("HIDRA-BAS", f.Text)
            ' Sorting makes the check independent of the order in which the buttons are laid out.
            Dim texts = f.Controls.OfType(Of Button)().Select(Function(b) b.Text.Trim()).OrderBy(Function(t) t).ToArray()
            Assert.Equal({"Energía especifica", "Estructuras de control", "Flujo crítico", "Flujo espacialmente variado",
                          "Flujo gradualmente variado", "Flujo normal", "Geometría", "Salto hidráulico"}, texts)
        End Using
    End Sub
End Class
