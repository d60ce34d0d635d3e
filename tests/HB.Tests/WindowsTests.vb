''' <summary>
''' Clicks each tool button of a fresh main window and checks that the matching default window
''' becomes visible, then hides every open form. A second test checks which window and which tab the
''' control structures window opens, depending on the tab chosen in it.
''' </summary>
Public Class WindowsTests
    <Fact>
    Public Sub MainWindowOpensEachTool()
        Dim p As New Principal()
        p.Show()
        p.Geometria.PerformClick()
        Assert.True(Ventanas.Geom.Visible)
        p.T_Normal.PerformClick()
        Assert.True(Ventanas.Tirante_Normal.Visible)
        p.T_Critico.PerformClick()
        Assert.True(Ventanas.Tirante_Critico.Visible)
        p.E_especifica.PerformClick()
        Assert.True(Ventanas.Es.Visible)
        p.Salto_Hidra.PerformClick()
        Assert.True(Ventanas.Salto_Hidraulico.Visible)
        p.F_G_Variado.PerformClick()
        Assert.True(Ventanas.FGV.Visible)
        p.F_E_Variado.PerformClick()
        Assert.True(Ventanas.FEV.Visible)
        p.E_Control.PerformClick()
        Assert.True(Ventanas.Estructura_Control.Visible)
        ' OnDoubleClick is protected, so reflection raises it to show the about window.
        GetType(Form).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {EventArgs.Empty})
        Assert.True(Ventanas.Acerca_de.Visible)
        ' ToArray takes a copy of the open forms before any of them is hidden.
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Hide()
        Next
    End Sub

    <Fact>
    Public Sub ControlStructuresOpenTheChosenTab()
        Dim ec = Ventanas.Estructura_Control
        Dim v = Ventanas.Vertedores
        Dim c = Ventanas.Compuertas_y_orificios
        ec.Show()
        ec.ComboBox1.Text = "Circular"
        ec.Button1.PerformClick()
        Assert.True(v.Visible)
        Assert.Same(v.TabPage8, v.TabControl2.SelectedTab)
        ' With TabPage12 selected, Button3 must open the second tab of the gates window; with
        ' TabPage11, Button2 must open the first.
        ec.TabControl3.SelectedTab = ec.TabPage12
        ec.Button3.PerformClick()
        Assert.True(c.Visible)
        Assert.Same(c.TabPage2, c.TabControl2.SelectedTab)
        ec.TabControl3.SelectedTab = ec.TabPage11
        ec.Button2.PerformClick()
        Assert.Same(c.TabPage1, c.TabControl2.SelectedTab)
        ec.Hide() : v.Hide() : c.Hide()
    End Sub
End Class
