''' <summary>
''' Acts as a launcher form that opens the Vertedores or Compuertas_y_orificios forms through their
''' default instances and then selects a tab on them. The text in ComboBox1 decides two things: the
''' preview images shown on this form and which Vertedores tab opens. Any unrecognized text falls
''' back to the Rectangular case, meaning image index 0 and TabPage5. The "InicioDelCálculo" menu
''' item repeats the three button handlers and chooses among them by the active page of TabControl3.
''' Two other menu items start the system calculator and show Acerca_de.
''' </summary>
Public Class Estructura_Control

    ''' <summary>
    ''' The form is shown before its tab is set. The text comparison is exact, so any value other
    ''' than the five listed, including empty text, selects TabPage5, the same tab as "Rectangular".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Vertedores.Show()
        If ComboBox1.Text = "Rectangular" Then
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage5
        ElseIf ComboBox1.Text = "Triangular" Then
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage6
        ElseIf ComboBox1.Text = "Trapecial" Then
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage7
        ElseIf ComboBox1.Text = "Circular" Then
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage8
        ElseIf ComboBox1.Text = "Proporcional" Then
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage9
        Else
            Vertedores.TabControl2.SelectedTab = Vertedores.TabPage5
        End If

    End Sub

    ''' <summary>
    ''' Opens TabPage1 of Compuertas_y_orificios, which matches the TabPage11 branch of the menu
    ''' handler.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Compuertas_y_orificios.Show()
        Compuertas_y_orificios.TabControl2.SelectedTab = Compuertas_y_orificios.TabPage1
    End Sub

    ''' <summary>
    ''' Opens TabPage2 of Compuertas_y_orificios, which matches the TabPage12 branch of the menu
    ''' handler.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Compuertas_y_orificios.Show()
        Compuertas_y_orificios.TabControl2.SelectedTab = Compuertas_y_orificios.TabPage2
    End Sub

    ''' <summary>
    ''' The three image lists are indexed in parallel by one position, from "Rectangular" at 0
    ''' through "Proporcional" at 4. For example, "Circular" loads image 3 from each list. Each list
    ''' must hold at least five images, or the indexer throws.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Rectangular" Then
            PictureBox2.Image = ImageList3.Images(0)
            PictureBox5.Image = ImageList1.Images(0)
            PictureBox8.Image = ImageList2.Images(0)
        ElseIf ComboBox1.Text = "Triangular" Then
            PictureBox2.Image = ImageList3.Images(1)
            PictureBox5.Image = ImageList1.Images(1)
            PictureBox8.Image = ImageList2.Images(1)
        ElseIf ComboBox1.Text = "Trapecial" Then
            PictureBox2.Image = ImageList3.Images(2)
            PictureBox5.Image = ImageList1.Images(2)
            PictureBox8.Image = ImageList2.Images(2)
        ElseIf ComboBox1.Text = "Circular" Then
            PictureBox2.Image = ImageList3.Images(3)
            PictureBox5.Image = ImageList1.Images(3)
            PictureBox8.Image = ImageList2.Images(3)
        ElseIf ComboBox1.Text = "Proporcional" Then
            PictureBox2.Image = ImageList3.Images(4)
            PictureBox5.Image = ImageList1.Images(4)
            PictureBox8.Image = ImageList2.Images(4)
        Else
            PictureBox2.Image = ImageList3.Images(0)
            PictureBox5.Image = ImageList1.Images(0)
            PictureBox8.Image = ImageList2.Images(0)
        End If


    End Sub

    ''' <summary>
    ''' Mirrors Button1 to Button3 for pages 10, 11 and 12. If TabControl3 shows any other page,
    ''' nothing opens.
    ''' </summary>
    Private Sub InicioDelCálculoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InicioDelCálculoToolStripMenuItem.Click
        If TabControl3.SelectedTab Is TabPage10 Then
            Vertedores.Show()
            If ComboBox1.Text = "Rectangular" Then
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage5
            ElseIf ComboBox1.Text = "Triangular" Then
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage6
            ElseIf ComboBox1.Text = "Trapecial" Then
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage7
            ElseIf ComboBox1.Text = "Circular" Then
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage8
            ElseIf ComboBox1.Text = "Proporcional" Then
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage9
            Else
                Vertedores.TabControl2.SelectedTab = Vertedores.TabPage5
            End If
        ElseIf TabControl3.SelectedTab Is TabPage11 Then
            Compuertas_y_orificios.Show()
            Compuertas_y_orificios.TabControl2.SelectedTab = Compuertas_y_orificios.TabPage1
        ElseIf TabControl3.SelectedTab Is TabPage12 Then
            Compuertas_y_orificios.Show()
            Compuertas_y_orificios.TabControl2.SelectedTab = Compuertas_y_orificios.TabPage2
        End If

    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        ' Runs the calculator from a fixed path with focus, and Shell raises an exception if that
        ' file is not found.
        Shell("C:\WINDOWS\system32\calc.exe", AppWinStyle.NormalFocus)

    End Sub

    Private Sub AcercaDeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem1.Click
        Acerca_de.Show()
    End Sub
End Class
