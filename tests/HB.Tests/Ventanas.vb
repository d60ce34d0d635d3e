''' <summary>The program's own default instances of its windows, as its code reaches them.</summary>
Module VentanasDelPrograma
    Friend ReadOnly Property Ventanas As Global.HB.My.MyProject.MyForms
        Get
            Return Global.HB.My.MyProject.Forms
        End Get
    End Property
End Module
