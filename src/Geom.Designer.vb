Partial Class Geom
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Geom))
        Me.Geome = New System.Windows.Forms.TabControl()
        Me.Trapecial = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Limpiar_G_T = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Btn_G_T = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Circular = New System.Windows.Forms.TabPage()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Limpiar_G_C = New System.Windows.Forms.Button()
        Me.Btn_G_C = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Parabola = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Limpiar_G_P = New System.Windows.Forms.Button()
        Me.Btn_G_P = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Herradura = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Limpiar_G_H = New System.Windows.Forms.Button()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Btn_G_H = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerramientasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Geome.SuspendLayout()
        Me.Trapecial.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Circular.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Parabola.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Herradura.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Geome
        '
        Me.Geome.Controls.Add(Me.Trapecial)
        Me.Geome.Controls.Add(Me.Circular)
        Me.Geome.Controls.Add(Me.Parabola)
        Me.Geome.Controls.Add(Me.Herradura)
        Me.Geome.Location = New System.Drawing.Point(12, 27)
        Me.Geome.Name = "Geome"
        Me.Geome.SelectedIndex = 0
        Me.Geome.Size = New System.Drawing.Size(686, 475)
        Me.Geome.TabIndex = 1
        '
        'Trapecial
        '
        Me.Trapecial.BackgroundImage = CType(resources.GetObject("Trapecial.BackgroundImage"), System.Drawing.Image)
        Me.Trapecial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Trapecial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Trapecial.Controls.Add(Me.Label36)
        Me.Trapecial.Controls.Add(Me.Label78)
        Me.Trapecial.Controls.Add(Me.Label77)
        Me.Trapecial.Controls.Add(Me.Label76)
        Me.Trapecial.Controls.Add(Me.PictureBox6)
        Me.Trapecial.Controls.Add(Me.Label30)
        Me.Trapecial.Controls.Add(Me.Label29)
        Me.Trapecial.Controls.Add(Me.Label26)
        Me.Trapecial.Controls.Add(Me.Label25)
        Me.Trapecial.Controls.Add(Me.Limpiar_G_T)
        Me.Trapecial.Controls.Add(Me.TextBox8)
        Me.Trapecial.Controls.Add(Me.Label7)
        Me.Trapecial.Controls.Add(Me.Label6)
        Me.Trapecial.Controls.Add(Me.Label5)
        Me.Trapecial.Controls.Add(Me.Label4)
        Me.Trapecial.Controls.Add(Me.Label3)
        Me.Trapecial.Controls.Add(Me.Label2)
        Me.Trapecial.Controls.Add(Me.Label1)
        Me.Trapecial.Controls.Add(Me.TextBox7)
        Me.Trapecial.Controls.Add(Me.TextBox6)
        Me.Trapecial.Controls.Add(Me.TextBox5)
        Me.Trapecial.Controls.Add(Me.TextBox4)
        Me.Trapecial.Controls.Add(Me.TextBox3)
        Me.Trapecial.Controls.Add(Me.TextBox2)
        Me.Trapecial.Controls.Add(Me.TextBox1)
        Me.Trapecial.Controls.Add(Me.Btn_G_T)
        Me.Trapecial.Controls.Add(Me.PictureBox1)
        Me.Trapecial.Controls.Add(Me.PictureBox5)
        Me.Trapecial.Location = New System.Drawing.Point(4, 22)
        Me.Trapecial.Name = "Trapecial"
        Me.Trapecial.Padding = New System.Windows.Forms.Padding(3)
        Me.Trapecial.Size = New System.Drawing.Size(678, 449)
        Me.Trapecial.TabIndex = 0
        Me.Trapecial.Text = "Trapecial"
        Me.Trapecial.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Menu
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(172, 285)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(39, 45)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "Nota: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " P > b" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " P > y"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(18, 340)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(98, 24)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = "Ancho de "
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(18, 272)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(121, 24)
        Me.Label77.TabIndex = 37
        Me.Label77.Text = "hidráulica (A)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(17, 150)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(102, 24)
        Me.Label76.TabIndex = 36
        Me.Label76.Text = "mojado (P)"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PictureBox6.Location = New System.Drawing.Point(1, 99)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(675, 10)
        Me.PictureBox6.TabIndex = 33
        Me.PictureBox6.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Menu
        Me.Label30.Location = New System.Drawing.Point(182, 179)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Menu
        Me.Label29.Location = New System.Drawing.Point(166, 179)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(134, 26)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = " a) Capturar base, talud(es)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      y tirante." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Menu
        Me.Label26.Location = New System.Drawing.Point(168, 210)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(140, 65)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "b) Capturar tres parámetros, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     dos de los cuales deben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     ser base, tirante o talud " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     (canal simé" & _
    "trico - un" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      solo talud-)."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Menu
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(167, 150)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 24)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Instrucciones:"
        '
        'Limpiar_G_T
        '
        Me.Limpiar_G_T.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Limpiar_G_T.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Limpiar_G_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limpiar_G_T.Location = New System.Drawing.Point(577, 377)
        Me.Limpiar_G_T.Name = "Limpiar_G_T"
        Me.Limpiar_G_T.Size = New System.Drawing.Size(96, 48)
        Me.Limpiar_G_T.TabIndex = 17
        Me.Limpiar_G_T.Text = "Limpiar"
        Me.Limpiar_G_T.UseVisualStyleBackColor = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(227, 405)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(163, 20)
        Me.TextBox8.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(223, 362)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 24)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Radio hidráulico (Rh)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 251)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 24)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Área "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 362)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "superficie libre (T)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Perímetro"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(510, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Tirante (y)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(260, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Talud (k)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Base (b)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(16, 405)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(134, 20)
        Me.TextBox7.TabIndex = 8
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(16, 300)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(134, 20)
        Me.TextBox6.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(16, 176)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(129, 20)
        Me.TextBox5.TabIndex = 6
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(488, 69)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(141, 20)
        Me.TextBox4.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(323, 69)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(207, 69)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(22, 69)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Btn_G_T
        '
        Me.Btn_G_T.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_G_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_G_T.Location = New System.Drawing.Point(419, 362)
        Me.Btn_G_T.Name = "Btn_G_T"
        Me.Btn_G_T.Size = New System.Drawing.Size(152, 63)
        Me.Btn_G_T.TabIndex = 1
        Me.Btn_G_T.Text = "Calcular"
        Me.Btn_G_T.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(336, 137)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(322, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.Menu
        Me.PictureBox5.Location = New System.Drawing.Point(162, 137)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(150, 208)
        Me.PictureBox5.TabIndex = 32
        Me.PictureBox5.TabStop = False
        '
        'Circular
        '
        Me.Circular.BackgroundImage = CType(resources.GetObject("Circular.BackgroundImage"), System.Drawing.Image)
        Me.Circular.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Circular.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Circular.Controls.Add(Me.Label35)
        Me.Circular.Controls.Add(Me.Label31)
        Me.Circular.Controls.Add(Me.Label16)
        Me.Circular.Controls.Add(Me.Label27)
        Me.Circular.Controls.Add(Me.Label79)
        Me.Circular.Controls.Add(Me.Label80)
        Me.Circular.Controls.Add(Me.Label81)
        Me.Circular.Controls.Add(Me.Label82)
        Me.Circular.Controls.Add(Me.Label83)
        Me.Circular.Controls.Add(Me.Label85)
        Me.Circular.Controls.Add(Me.Label45)
        Me.Circular.Controls.Add(Me.PictureBox7)
        Me.Circular.Controls.Add(Me.Limpiar_G_C)
        Me.Circular.Controls.Add(Me.Btn_G_C)
        Me.Circular.Controls.Add(Me.PictureBox2)
        Me.Circular.Controls.Add(Me.TextBox14)
        Me.Circular.Controls.Add(Me.TextBox13)
        Me.Circular.Controls.Add(Me.TextBox12)
        Me.Circular.Controls.Add(Me.TextBox11)
        Me.Circular.Controls.Add(Me.Label10)
        Me.Circular.Controls.Add(Me.Label9)
        Me.Circular.Controls.Add(Me.TextBox10)
        Me.Circular.Controls.Add(Me.Label8)
        Me.Circular.Controls.Add(Me.TextBox9)
        Me.Circular.Location = New System.Drawing.Point(4, 22)
        Me.Circular.Name = "Circular"
        Me.Circular.Padding = New System.Windows.Forms.Padding(3)
        Me.Circular.Size = New System.Drawing.Size(678, 449)
        Me.Circular.TabIndex = 1
        Me.Circular.Text = "Circular"
        Me.Circular.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Menu
        Me.Label35.Font = New System.Drawing.Font("Symbol", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label35.Location = New System.Drawing.Point(218, 135)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 17)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "p"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Menu
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(179, 123)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 75)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Nota: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " P   <=      D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Rh <= 2/3 y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Rh >= y / " & _
    "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  y   <=  D"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Menu
        Me.Label16.Location = New System.Drawing.Point(179, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 26)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = " a) Capturar diámetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      y tirante."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Menu
        Me.Label27.Location = New System.Drawing.Point(179, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 39)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "b) Capturar dos parámetros, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     uno de los cuales debe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     ser diámetro o" & _
    " tirante."
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(486, 250)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(98, 24)
        Me.Label79.TabIndex = 52
        Me.Label79.Text = "Ancho de "
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(486, 146)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(121, 24)
        Me.Label80.TabIndex = 51
        Me.Label80.Text = "hidráulica (A)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(486, 33)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(102, 24)
        Me.Label81.TabIndex = 50
        Me.Label81.Text = "mojado (P)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(486, 125)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(55, 24)
        Me.Label82.TabIndex = 49
        Me.Label82.Text = "Área "
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(486, 272)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(161, 24)
        Me.Label83.TabIndex = 48
        Me.Label83.Text = "superficie libre (T)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(486, 11)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(91, 24)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Perímetro"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Menu
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(178, 17)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(140, 24)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "Instrucciones:"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.Menu
        Me.PictureBox7.Location = New System.Drawing.Point(172, 13)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(151, 190)
        Me.PictureBox7.TabIndex = 44
        Me.PictureBox7.TabStop = False
        '
        'Limpiar_G_C
        '
        Me.Limpiar_G_C.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Limpiar_G_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Limpiar_G_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limpiar_G_C.Location = New System.Drawing.Point(358, 144)
        Me.Limpiar_G_C.Name = "Limpiar_G_C"
        Me.Limpiar_G_C.Size = New System.Drawing.Size(110, 41)
        Me.Limpiar_G_C.TabIndex = 30
        Me.Limpiar_G_C.Text = "Limpiar"
        Me.Limpiar_G_C.UseVisualStyleBackColor = False
        '
        'Btn_G_C
        '
        Me.Btn_G_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_G_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_G_C.Location = New System.Drawing.Point(329, 69)
        Me.Btn_G_C.Name = "Btn_G_C"
        Me.Btn_G_C.Size = New System.Drawing.Size(139, 63)
        Me.Btn_G_C.TabIndex = 29
        Me.Btn_G_C.Text = "Calcular"
        Me.Btn_G_C.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(16, 207)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(307, 232)
        Me.PictureBox2.TabIndex = 28
        Me.PictureBox2.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(490, 412)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(164, 20)
        Me.TextBox14.TabIndex = 27
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(490, 299)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(164, 20)
        Me.TextBox13.TabIndex = 26
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(490, 172)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(164, 20)
        Me.TextBox12.TabIndex = 25
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(490, 60)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(164, 20)
        Me.TextBox11.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(486, 370)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(187, 24)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Radio hidráulico (Rh)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(22, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 24)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Tirante (y)"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(26, 154)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(115, 20)
        Me.TextBox10.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Diámetro (D)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(26, 57)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(111, 20)
        Me.TextBox9.TabIndex = 10
        '
        'Parabola
        '
        Me.Parabola.BackgroundImage = CType(resources.GetObject("Parabola.BackgroundImage"), System.Drawing.Image)
        Me.Parabola.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Parabola.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Parabola.Controls.Add(Me.TabControl1)
        Me.Parabola.Location = New System.Drawing.Point(4, 22)
        Me.Parabola.Name = "Parabola"
        Me.Parabola.Padding = New System.Windows.Forms.Padding(3)
        Me.Parabola.Size = New System.Drawing.Size(678, 449)
        Me.Parabola.TabIndex = 2
        Me.Parabola.Text = "Parábola"
        Me.Parabola.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(672, 446)
        Me.TabControl1.TabIndex = 66
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label88)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label86)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.Limpiar_G_P)
        Me.TabPage2.Controls.Add(Me.Btn_G_P)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.TextBox18)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.TextBox26)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(664, 420)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Cálculo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Menu
        Me.Label28.Location = New System.Drawing.Point(18, 76)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 26)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = " a) Capturar  tirante y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     superficie libre."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Menu
        Me.Label32.Location = New System.Drawing.Point(18, 121)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(140, 52)
        Me.Label32.TabIndex = 87
        Me.Label32.Text = "b) Capturar dos parámetros, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     uno de los cuales debe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     ser tirante o superficie" & _
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     libre."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(17, 351)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 24)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "mojado (P)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(17, 329)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(91, 24)
        Me.Label88.TabIndex = 39
        Me.Label88.Text = "Perímetro"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(216, 350)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 24)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "hidráulica (A)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(213, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 24)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Ancho de "
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(216, 329)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 24)
        Me.Label86.TabIndex = 41
        Me.Label86.Text = "Área "
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(213, 258)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(161, 24)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "superficie libre (T)"
        '
        'Limpiar_G_P
        '
        Me.Limpiar_G_P.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Limpiar_G_P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Limpiar_G_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limpiar_G_P.Location = New System.Drawing.Point(511, 189)
        Me.Limpiar_G_P.Name = "Limpiar_G_P"
        Me.Limpiar_G_P.Size = New System.Drawing.Size(121, 42)
        Me.Limpiar_G_P.TabIndex = 86
        Me.Limpiar_G_P.Text = "Limpiar"
        Me.Limpiar_G_P.UseVisualStyleBackColor = False
        '
        'Btn_G_P
        '
        Me.Btn_G_P.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_G_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_G_P.Location = New System.Drawing.Point(506, 62)
        Me.Btn_G_P.Name = "Btn_G_P"
        Me.Btn_G_P.Size = New System.Drawing.Size(152, 63)
        Me.Btn_G_P.TabIndex = 85
        Me.Btn_G_P.Text = "Calcular"
        Me.Btn_G_P.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(420, 258)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(212, 24)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "Constante parabólica (k)"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PictureBox11.Location = New System.Drawing.Point(-14, 319)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(678, 10)
        Me.PictureBox11.TabIndex = 83
        Me.PictureBox11.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Menu
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(14, 37)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(140, 24)
        Me.Label55.TabIndex = 72
        Me.Label55.Text = "Instrucciones:"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.Menu
        Me.PictureBox8.Location = New System.Drawing.Point(11, 36)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(152, 149)
        Me.PictureBox8.TabIndex = 80
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(173, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(307, 234)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(17, 258)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 24)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "Tirante (y)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(420, 350)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 24)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Radio hidráulico (Rh)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(424, 377)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(145, 20)
        Me.TextBox19.TabIndex = 64
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(217, 377)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(143, 20)
        Me.TextBox18.TabIndex = 63
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(13, 377)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        Me.TextBox17.TabIndex = 62
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(424, 285)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(145, 20)
        Me.TextBox26.TabIndex = 61
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(217, 285)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(143, 20)
        Me.TextBox16.TabIndex = 33
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(13, 285)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 20)
        Me.TextBox15.TabIndex = 30
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.PictureBox13)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.PictureBox10)
        Me.TabPage3.Controls.Add(Me.Label84)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(664, 420)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Conceptos de parábola"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(464, 369)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(165, 20)
        Me.Label24.TabIndex = 296
        Me.Label24.Text = "Comportamiento de la"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(460, 388)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 20)
        Me.Label23.TabIndex = 295
        Me.Label23.Text = "constante parabólica (k)"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(451, 229)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(190, 141)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 293
        Me.PictureBox13.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(306, 373)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 24)
        Me.Label73.TabIndex = 292
        Me.Label73.Text = "Figura 2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(81, 373)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 24)
        Me.Label69.TabIndex = 291
        Me.Label69.Text = "Figura 1"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(21, 162)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(620, 47)
        Me.TextBox29.TabIndex = 290
        Me.TextBox29.Text = resources.GetString("TextBox29.Text")
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(21, 79)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(620, 95)
        Me.TextBox28.TabIndex = 289
        Me.TextBox28.Text = resources.GetString("TextBox28.Text")
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(236, 229)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(190, 141)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 288
        Me.PictureBox12.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(21, 229)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(190, 141)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 287
        Me.PictureBox10.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(17, 14)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(194, 24)
        Me.Label84.TabIndex = 286
        Me.Label84.Text = "Parábola cuadrática"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(21, 41)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(620, 42)
        Me.TextBox27.TabIndex = 285
        Me.TextBox27.Text = "Si se considera que la ecuación de la parábola de segundo grado con vértice en el" & _
    " origen es y=kx^2, donde x=T/2 y por lo tanto y=kT^2/4. Y  por consecuencia k=4 y" & _
    "/T^2 ."
        '
        'Herradura
        '
        Me.Herradura.BackgroundImage = CType(resources.GetObject("Herradura.BackgroundImage"), System.Drawing.Image)
        Me.Herradura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Herradura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Herradura.Controls.Add(Me.Label37)
        Me.Herradura.Controls.Add(Me.Label38)
        Me.Herradura.Controls.Add(Me.Label33)
        Me.Herradura.Controls.Add(Me.Label34)
        Me.Herradura.Controls.Add(Me.Label17)
        Me.Herradura.Controls.Add(Me.Label18)
        Me.Herradura.Controls.Add(Me.Label89)
        Me.Herradura.Controls.Add(Me.Label90)
        Me.Herradura.Controls.Add(Me.Label91)
        Me.Herradura.Controls.Add(Me.Label92)
        Me.Herradura.Controls.Add(Me.Label64)
        Me.Herradura.Controls.Add(Me.Limpiar_G_H)
        Me.Herradura.Controls.Add(Me.TextBox25)
        Me.Herradura.Controls.Add(Me.TextBox24)
        Me.Herradura.Controls.Add(Me.TextBox23)
        Me.Herradura.Controls.Add(Me.Label22)
        Me.Herradura.Controls.Add(Me.Label21)
        Me.Herradura.Controls.Add(Me.TextBox22)
        Me.Herradura.Controls.Add(Me.TextBox21)
        Me.Herradura.Controls.Add(Me.Label19)
        Me.Herradura.Controls.Add(Me.TextBox20)
        Me.Herradura.Controls.Add(Me.Btn_G_H)
        Me.Herradura.Controls.Add(Me.PictureBox4)
        Me.Herradura.Controls.Add(Me.PictureBox9)
        Me.Herradura.Location = New System.Drawing.Point(4, 22)
        Me.Herradura.Name = "Herradura"
        Me.Herradura.Padding = New System.Windows.Forms.Padding(3)
        Me.Herradura.Size = New System.Drawing.Size(678, 449)
        Me.Herradura.TabIndex = 3
        Me.Herradura.Text = "Herrradura"
        Me.Herradura.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Menu
        Me.Label37.Font = New System.Drawing.Font("Symbol", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label37.Location = New System.Drawing.Point(257, 187)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 17)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "p"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Menu
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(218, 175)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 75)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "Nota: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " P   <=      D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Rh <= 2/3 y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Rh >= y / " & _
    "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  y   <=  D"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Menu
        Me.Label33.Location = New System.Drawing.Point(219, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(105, 26)
        Me.Label33.TabIndex = 72
        Me.Label33.Text = " a) Capturar diámetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      y tirante."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Menu
        Me.Label34.Location = New System.Drawing.Point(218, 129)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(140, 39)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "b) Capturar dos parámetros, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     uno de los cuales debe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     ser diámetro o" & _
    " tirante."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(35, 264)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 24)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "mojado (P)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(35, 242)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 24)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "Perímetro"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(35, 357)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(121, 24)
        Me.Label89.TabIndex = 69
        Me.Label89.Text = "hidráulica (A)"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(251, 339)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(98, 24)
        Me.Label90.TabIndex = 70
        Me.Label90.Text = "Ancho de "
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(35, 336)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(55, 24)
        Me.Label91.TabIndex = 67
        Me.Label91.Text = "Área "
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(251, 357)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(161, 24)
        Me.Label92.TabIndex = 66
        Me.Label92.Text = "superficie libre (T)"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.Menu
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(218, 51)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(140, 24)
        Me.Label64.TabIndex = 54
        Me.Label64.Text = "Instrucciones:"
        '
        'Limpiar_G_H
        '
        Me.Limpiar_G_H.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Limpiar_G_H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Limpiar_G_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limpiar_G_H.Location = New System.Drawing.Point(236, 280)
        Me.Limpiar_G_H.Name = "Limpiar_G_H"
        Me.Limpiar_G_H.Size = New System.Drawing.Size(108, 43)
        Me.Limpiar_G_H.TabIndex = 53
        Me.Limpiar_G_H.Text = "Limpiar"
        Me.Limpiar_G_H.UseVisualStyleBackColor = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(472, 393)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(164, 20)
        Me.TextBox25.TabIndex = 52
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(248, 393)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(164, 20)
        Me.TextBox24.TabIndex = 51
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(29, 394)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(164, 20)
        Me.TextBox23.TabIndex = 50
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(468, 352)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(187, 24)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Radio hidráulico (Rh)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(25, 99)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 24)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Tirante (y)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(29, 291)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(164, 20)
        Me.TextBox22.TabIndex = 45
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(29, 126)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(164, 20)
        Me.TextBox21.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(25, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 24)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "Diámetro (D)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(29, 43)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(164, 20)
        Me.TextBox20.TabIndex = 41
        '
        'Btn_G_H
        '
        Me.Btn_G_H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_G_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_G_H.Location = New System.Drawing.Point(29, 169)
        Me.Btn_G_H.Name = "Btn_G_H"
        Me.Btn_G_H.Size = New System.Drawing.Size(152, 63)
        Me.Btn_G_H.TabIndex = 40
        Me.Btn_G_H.Text = "Calcular"
        Me.Btn_G_H.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(381, 29)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(277, 238)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.Menu
        Me.PictureBox9.Location = New System.Drawing.Point(212, 40)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(151, 223)
        Me.PictureBox9.TabIndex = 62
        Me.PictureBox9.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Trapecial.jpg")
        Me.ImageList1.Images.SetKeyName(1, "Rectangular.jpg")
        Me.ImageList1.Images.SetKeyName(2, "Triangular.jpg")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Menu
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(20, 508)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(666, 17)
        Me.Label20.TabIndex = 80
        Me.Label20.Text = "NOTA: Utilizar unidades de un mismo sistema. Para un nuevo cálculo es necesario us" & _
    "ar el botón limpiar."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Open File"
        Me.OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.HerramientasToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(701, 24)
        Me.MenuStrip1.TabIndex = 81
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarToolStripMenuItem, Me.AbrirToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "&Archivo"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.GuardarToolStripMenuItem.Text = "&Guardar como..."
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AbrirToolStripMenuItem.Text = "&Abrir"
        '
        'HerramientasToolStripMenuItem
        '
        Me.HerramientasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculadoraToolStripMenuItem})
        Me.HerramientasToolStripMenuItem.Name = "HerramientasToolStripMenuItem"
        Me.HerramientasToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.HerramientasToolStripMenuItem.Text = "&Herramientas"
        '
        'CalculadoraToolStripMenuItem
        '
        Me.CalculadoraToolStripMenuItem.Name = "CalculadoraToolStripMenuItem"
        Me.CalculadoraToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.CalculadoraToolStripMenuItem.Text = "&Calculadora"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AyudaToolStripMenuItem.Text = "A&yuda"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        '
        'Geom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(701, 534)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Geome)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(717, 572)
        Me.MinimumSize = New System.Drawing.Size(717, 572)
        Me.Name = "Geom"
        Me.Text = "Geometria                                                                                                                  Hidra-Bas"
        Me.Geome.ResumeLayout(False)
        Me.Trapecial.ResumeLayout(False)
        Me.Trapecial.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Circular.ResumeLayout(False)
        Me.Circular.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Parabola.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Herradura.ResumeLayout(False)
        Me.Herradura.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
