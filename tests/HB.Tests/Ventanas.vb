''' <summary>The program's own default instances of its windows, as its code reaches them.</summary>
Module VentanasDelPrograma
    Friend ReadOnly Property Ventanas As Global.HB.My.MyProject.MyForms
        Get
            Return Global.HB.My.MyProject.Forms
        End Get
    End Property
End Module

''' <summary>Presses a button of the two-option dialog once the program shows it; no test waits for a person.</summary>
Module Dialogo
    Friend Function Responder(opcion2 As Boolean, accion As Action) As String
        Dim texto As String = Nothing
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   Dim alerta = Ventanas.Alerta_2_Opciones
                                   If alerta.Visible Then
                                       reloj.Stop()
                                       texto = alerta.TextBox1.Text
                                       If opcion2 Then alerta.Button3.PerformClick() Else alerta.Button2.PerformClick()
                                   End If
                               End Sub
        reloj.Start()
        accion()
        reloj.Dispose()
        Return texto
    End Function

    ''' <summary>Raises a file dialog's FileOk for a chosen file, as the dialog does when the user accepts.</summary>
    Friend Sub Aceptar(dialogo As FileDialog, archivo As String)
        dialogo.FileName = archivo
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialogo, {New ComponentModel.CancelEventArgs()})
    End Sub
End Module
