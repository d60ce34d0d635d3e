''' <summary>
''' Lets the user pick a channel or flow case from ComboBox1, then shows a matching picture and a
''' coefficient in TextBox1. Button1 copies that coefficient into fields on the forms
''' Tirante_Critico, Es, Salto_Hidraulico, FGV and FEV, and then the form hides itself. The two
''' handlers share only TextBox1, so the selection handler must run first; otherwise the button
''' copies whatever TextBox1 already holds.
''' </summary>
Public Class Coriolis

    ''' <summary>
    ''' Each If compares the exact item text, so a label that differs from these strings, or typed
    ''' text that matches no case, leaves the picture and TextBox1 unchanged. The strings are
    ''' distinct, so at most one branch runs per change.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Recto sin obstáculos" Then
            PictureBox1.Image = ImageList1.Images(0)
            ' The Double literal is converted to text implicitly using the current culture, so
            ' 1.05 may appear as "1,05" where the decimal separator is a comma.
            TextBox1.Text = 1.05
        End If
        If ComboBox1.Text = "Rectangulares con paredes de madera" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.05
        End If
        If ComboBox1.Text = "Rectangulares con obstáculos" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.41
        End If
        If ComboBox1.Text = "Trapeciales con paredes de madera" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.05
        End If
        If ComboBox1.Text = "Trapeciales con paredes de mampostería" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.07
        End If
        If ComboBox1.Text = "Trapeciales excavados en tierra" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.1
        End If
        If ComboBox1.Text = "Semicirculares revestidos de cemento" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.025
        End If
        If ComboBox1.Text = "Semicirculares con fondo de arena y grava" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.09
        End If
        If ComboBox1.Text = "Herradura" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.07
        End If
        If ComboBox1.Text = "Descarga de turbina Kaplan" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.74
        End If
        If ComboBox1.Text = "Rectangulares, acueductos y de descarga en vertederos" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.15
        End If
        If ComboBox1.Text = "Corrientes naturales y torrentes" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.3
        End If
        If ComboBox1.Text = "Ríos de valle después de un meandro" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.35
        End If
        If ComboBox1.Text = "Ríos bajo una cubierta de hielo" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.5
        End If
        If ComboBox1.Text = "Ríos de valle desbordados en planicie" Then
            PictureBox1.Image = ImageList1.Images(0)
            TextBox1.Text = 1.75
        End If

        ' The velocity-ratio cases below switch to the second picture, index 1, while every named
        ' channel and river case above uses index 0.
        If ComboBox1.Text = "Si vo/vs=1.00" Then
            PictureBox1.Image = ImageList1.Images(1)
            TextBox1.Text = 1
        End If
        If ComboBox1.Text = "Si vo/vs=0.67" Then
            PictureBox1.Image = ImageList1.Images(1)
            TextBox1.Text = 1.04
        End If
        If ComboBox1.Text = "Si vo/vs=0.50" Then
            PictureBox1.Image = ImageList1.Images(1)
            TextBox1.Text = 1.09
        End If
        If ComboBox1.Text = "Si vo/vs=0.20" Then
            PictureBox1.Image = ImageList1.Images(1)
            TextBox1.Text = 1.31
        End If
        If ComboBox1.Text = "Si vo=0,vs=2V" Then
            PictureBox1.Image = ImageList1.Images(1)
            TextBox1.Text = 2
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Hide()
        ' Writes the same text to four fields on each of the first four forms and one on FEV, 17
        ' fields in all, through their default instances. The text is copied as is, so an empty or
        ' never-selected value is spread too.
        Tirante_Critico.TextBox6.Text = TextBox1.Text
        Tirante_Critico.TextBox18.Text = TextBox1.Text
        Tirante_Critico.TextBox30.Text = TextBox1.Text
        Tirante_Critico.TextBox41.Text = TextBox1.Text
        Es.TextBox6.Text = TextBox1.Text
        Es.TextBox13.Text = TextBox1.Text
        Es.TextBox20.Text = TextBox1.Text
        Es.TextBox27.Text = TextBox1.Text
        Salto_Hidraulico.TextBox5.Text = TextBox1.Text
        Salto_Hidraulico.TextBox11.Text = TextBox1.Text
        Salto_Hidraulico.TextBox17.Text = TextBox1.Text
        Salto_Hidraulico.TextBox23.Text = TextBox1.Text
        FGV.TextBox6.Text = TextBox1.Text
        FGV.TextBox17.Text = TextBox1.Text
        FGV.TextBox30.Text = TextBox1.Text
        FGV.TextBox41.Text = TextBox1.Text
        FEV.TextBox8.Text = TextBox1.Text
    End Sub
End Class
