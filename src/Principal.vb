''' <summary>
''' Main menu form that opens other forms by calling Show on their default instances, one per button
''' click, plus one for a double-click on the form itself. The handlers share no state and need no
''' call order, and each opens its form non-modally, so several forms can be open at once.
''' </summary>
Public Class Principal
    Private Sub Geometria_Click(sender As System.Object, e As System.EventArgs) Handles Geometria.Click
        ' Show on a default instance reuses the same window while it stays open, so repeated
        ' clicks do not stack copies.
        Geom.Show()
    End Sub

    Private Sub T_Normal_Click(sender As System.Object, e As System.EventArgs) Handles T_Normal.Click
        Tirante_Normal.Show()
    End Sub

    Private Sub T_Critico_Click(sender As System.Object, e As System.EventArgs) Handles T_Critico.Click
        Tirante_Critico.Show()
    End Sub


    Private Sub E_especifica_Click(sender As System.Object, e As System.EventArgs) Handles E_especifica.Click
        Es.Show()
    End Sub

    Private Sub Salto_Hidra_Click(sender As System.Object, e As System.EventArgs) Handles Salto_Hidra.Click
        Salto_Hidraulico.Show()
    End Sub

    Private Sub F_G_Variado_Click(sender As System.Object, e As System.EventArgs) Handles F_G_Variado.Click
        FGV.Show()
    End Sub

    Private Sub F_E_Variado_Click(sender As System.Object, e As System.EventArgs) Handles F_E_Variado.Click
        FEV.Show()
    End Sub

    Private Sub E_Control_Click(sender As System.Object, e As System.EventArgs) Handles E_Control.Click
        Estructura_Control.Show()
    End Sub

    ''' <summary>
    ''' Only fires for double-clicks on the form's own surface, not on its buttons.
    ''' </summary>
    Private Sub Principal_DoubleClick(sender As Object, e As System.EventArgs) Handles Me.DoubleClick
        Acerca_de.Show()
    End Sub
End Class
