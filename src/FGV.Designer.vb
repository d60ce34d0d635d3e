<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FGV
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FGV))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarToolStripMenuItem, Me.AbrirToolStripMenuItem, Me.CalculadoraToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Text = "Guardar como..."
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'CalculadoraToolStripMenuItem
        '
        Me.CalculadoraToolStripMenuItem.Name = "CalculadoraToolStripMenuItem"
        Me.CalculadoraToolStripMenuItem.Text = "Calculadora"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Texto (*.txt)|*.txt"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Texto (*.txt)|*.txt"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "flecha_izquierda.png")
        Me.ImageList1.Images.SetKeyName(1, "flecha_derecha.png")
        Me.ImageList1.Images.SetKeyName(2, "sin_flecha.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "perfil0.png")
        Me.ImageList3.Images.SetKeyName(1, "perfil1.png")
        Me.ImageList3.Images.SetKeyName(2, "perfil2.png")
        Me.ImageList3.Images.SetKeyName(3, "perfil3.png")
        Me.ImageList3.Images.SetKeyName(4, "perfil4.png")
        Me.ImageList3.Images.SetKeyName(5, "perfil5.png")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(876, 545)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Size = New System.Drawing.Size(868, 519)
        Me.TabPage1.TabIndex = 10
        Me.TabPage1.Text = "Trapecial"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox9)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Size = New System.Drawing.Size(868, 519)
        Me.TabPage2.TabIndex = 11
        Me.TabPage2.Text = "Circular"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.PictureBox10)
        Me.TabPage3.Controls.Add(Me.PictureBox11)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.TextBox24)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Size = New System.Drawing.Size(868, 519)
        Me.TabPage3.TabIndex = 12
        Me.TabPage3.Text = "Parábola"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView4)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.Label97)
        Me.TabPage4.Controls.Add(Me.PictureBox13)
        Me.TabPage4.Controls.Add(Me.PictureBox14)
        Me.TabPage4.Controls.Add(Me.PictureBox15)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.TextBox44)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.TextBox41)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.TextBox40)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.TextBox39)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.TextBox38)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.TextBox37)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Size = New System.Drawing.Size(868, 519)
        Me.TabPage4.TabIndex = 13
        Me.TabPage4.Text = "Herradura"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 578)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 40)
        Me.GroupBox9.TabIndex = 14
        Me.GroupBox9.Text = ""
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(10, 16)
        Me.Label131.Name = "Label131"
        Me.Label131.TabIndex = 15
        Me.Label131.Text = "Régimen:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(80, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 16
        Me.Label24.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Base (b), m"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(150, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Talud (k)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(150, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Pendiente (S), m/m"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(150, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 20)
        Me.TextBox3.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Gasto (Q), m³/s"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(150, 91)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Coef. de Manning (n)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(150, 118)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        Me.TextBox5.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Coef. de Coriolis (α)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(150, 145)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        Me.TextBox6.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(235, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 29
        Me.Label23.Text = ""
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(235, 116)
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Size = New System.Drawing.Size(80, 24)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "Manning"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(235, 143)
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Size = New System.Drawing.Size(80, 24)
        Me.Button7.TabIndex = 31
        Me.Button7.Text = "Coriolis"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 177)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 75)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.Text = "Condición inicial"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 33
        Me.RadioButton1.Text = "Tirante crítico (yc), m"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(200, 18)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(90, 20)
        Me.TextBox9.TabIndex = 34
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Checked = True
        Me.RadioButton2.TabIndex = 35
        Me.RadioButton2.Text = "Tirante inicial (y), m"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(200, 44)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(90, 20)
        Me.TextBox7.TabIndex = 36
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 260)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Ubicación inicial (Li), m"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(150, 257)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(80, 20)
        Me.TextBox11.TabIndex = 38
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 287)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 100)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.Text = "Condición final"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Checked = True
        Me.RadioButton3.TabIndex = 40
        Me.RadioButton3.Text = "Tirante normal (yn), m"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(200, 18)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(90, 20)
        Me.TextBox10.TabIndex = 41
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 42
        Me.RadioButton4.Text = "Tirante final (yf), m"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(200, 44)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 20)
        Me.TextBox8.TabIndex = 43
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(10, 72)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabIndex = 44
        Me.RadioButton5.Text = "Longitud (L), m"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(200, 70)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(90, 20)
        Me.TextBox12.TabIndex = 45
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 397)
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Calcular"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(330, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Size = New System.Drawing.Size(360, 300)
        Me.PictureBox1.TabIndex = 47
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(330, 320)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Size = New System.Drawing.Size(170, 120)
        Me.PictureBox2.TabIndex = 48
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(510, 320)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox3.TabIndex = 49
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(580, 330)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Perfil:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(625, 330)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 51
        Me.Label21.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(700, 10)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(160, 495)
        Me.DataGridView1.TabIndex = 52
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "X"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Diámetro (D), m"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(150, 10)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(80, 20)
        Me.TextBox13.TabIndex = 56
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Pendiente (S), m/m"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(150, 37)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(80, 20)
        Me.TextBox14.TabIndex = 58
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 67)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "Gasto (Q), m³/s"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(150, 64)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(80, 20)
        Me.TextBox15.TabIndex = 60
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "Coef. de Manning (n)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(150, 91)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(80, 20)
        Me.TextBox16.TabIndex = 62
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Coef. de Coriolis (α)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(150, 118)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(80, 20)
        Me.TextBox17.TabIndex = 64
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(235, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 65
        Me.Label55.Text = ""
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(235, 89)
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Size = New System.Drawing.Size(80, 24)
        Me.Button8.TabIndex = 66
        Me.Button8.Text = "Manning"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(235, 116)
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Size = New System.Drawing.Size(80, 24)
        Me.Button9.TabIndex = 67
        Me.Button9.Text = "Coriolis"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 75)
        Me.GroupBox3.TabIndex = 68
        Me.GroupBox3.Text = "Condición inicial"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabIndex = 69
        Me.RadioButton6.Text = "Tirante crítico (yc), m"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(200, 18)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(90, 20)
        Me.TextBox18.TabIndex = 70
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Checked = True
        Me.RadioButton7.TabIndex = 71
        Me.RadioButton7.Text = "Tirante inicial (y), m"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(200, 44)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(90, 20)
        Me.TextBox19.TabIndex = 72
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 233)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "Ubicación inicial (Li), m"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(150, 230)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(80, 20)
        Me.TextBox20.TabIndex = 74
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox21)
        Me.GroupBox4.Controls.Add(Me.RadioButton8)
        Me.GroupBox4.Controls.Add(Me.TextBox23)
        Me.GroupBox4.Controls.Add(Me.RadioButton10)
        Me.GroupBox4.Controls.Add(Me.TextBox22)
        Me.GroupBox4.Controls.Add(Me.RadioButton9)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(310, 100)
        Me.GroupBox4.TabIndex = 75
        Me.GroupBox4.Text = "Condición final"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Checked = True
        Me.RadioButton9.TabIndex = 76
        Me.RadioButton9.Text = "Tirante normal (yn), m"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(200, 18)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(90, 20)
        Me.TextBox22.TabIndex = 77
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabIndex = 78
        Me.RadioButton10.Text = "Tirante final (yf), m"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(200, 44)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(90, 20)
        Me.TextBox23.TabIndex = 79
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 72)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 80
        Me.RadioButton8.Text = "Longitud (L), m"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(200, 70)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(90, 20)
        Me.TextBox21.TabIndex = 81
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 370)
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 82
        Me.Button2.Text = "Calcular"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(330, 10)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Size = New System.Drawing.Size(360, 300)
        Me.PictureBox9.TabIndex = 83
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(330, 320)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.Size = New System.Drawing.Size(170, 120)
        Me.PictureBox8.TabIndex = 84
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(510, 320)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.TabIndex = 85
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(580, 330)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 86
        Me.Label36.Text = "Perfil:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(625, 330)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 87
        Me.Label30.Text = ""
        '
        'DataGridView2
        '
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Location = New System.Drawing.Point(700, 10)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(160, 495)
        Me.DataGridView2.TabIndex = 88
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "X"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 13)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "Ancho superficial (T), m"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(150, 10)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 20)
        Me.TextBox24.TabIndex = 92
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "Tirante (y), m"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(150, 37)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(80, 20)
        Me.TextBox25.TabIndex = 94
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 95
        Me.Label39.Text = "Parámetro (k)"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(150, 64)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(80, 20)
        Me.TextBox26.TabIndex = 96
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 97
        Me.Label43.Text = "Pendiente (S), m/m"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(150, 91)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(80, 20)
        Me.TextBox27.TabIndex = 98
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 121)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 99
        Me.Label44.Text = "Gasto (Q), m³/s"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(150, 118)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(80, 20)
        Me.TextBox28.TabIndex = 100
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 148)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 101
        Me.Label45.Text = "Coef. de Manning (n)"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(150, 145)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(80, 20)
        Me.TextBox29.TabIndex = 102
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 175)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 103
        Me.Label46.Text = "Coef. de Coriolis (α)"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(150, 172)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(80, 20)
        Me.TextBox30.TabIndex = 104
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(235, 94)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 105
        Me.Label57.Text = ""
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(235, 143)
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Size = New System.Drawing.Size(80, 24)
        Me.Button10.TabIndex = 106
        Me.Button10.Text = "Manning"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(235, 170)
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Size = New System.Drawing.Size(80, 24)
        Me.Button11.TabIndex = 107
        Me.Button11.Text = "Coriolis"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox32)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.TextBox31)
        Me.GroupBox5.Controls.Add(Me.RadioButton11)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 204)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(310, 75)
        Me.GroupBox5.TabIndex = 108
        Me.GroupBox5.Text = "Condición inicial"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabIndex = 109
        Me.RadioButton11.Text = "Tirante crítico (yc), m"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(200, 18)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(90, 20)
        Me.TextBox31.TabIndex = 110
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Checked = True
        Me.RadioButton12.TabIndex = 111
        Me.RadioButton12.Text = "Tirante inicial (y), m"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(200, 44)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(90, 20)
        Me.TextBox32.TabIndex = 112
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 287)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 113
        Me.Label47.Text = "Ubicación inicial (Li), m"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(150, 284)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(80, 20)
        Me.TextBox33.TabIndex = 114
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        Me.GroupBox6.Controls.Add(Me.RadioButton13)
        Me.GroupBox6.Controls.Add(Me.TextBox36)
        Me.GroupBox6.Controls.Add(Me.RadioButton15)
        Me.GroupBox6.Controls.Add(Me.TextBox35)
        Me.GroupBox6.Controls.Add(Me.RadioButton14)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 314)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(310, 100)
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.Text = "Condición final"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Checked = True
        Me.RadioButton14.TabIndex = 116
        Me.RadioButton14.Text = "Tirante normal (yn), m"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(200, 18)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(90, 20)
        Me.TextBox35.TabIndex = 117
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabIndex = 118
        Me.RadioButton15.Text = "Tirante final (yf), m"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(200, 44)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(90, 20)
        Me.TextBox36.TabIndex = 119
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(10, 72)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabIndex = 120
        Me.RadioButton13.Text = "Longitud (L), m"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(200, 70)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(90, 20)
        Me.TextBox34.TabIndex = 121
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Size = New System.Drawing.Size(90, 28)
        Me.Button3.TabIndex = 122
        Me.Button3.Text = "Calcular"
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(330, 10)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Size = New System.Drawing.Size(360, 300)
        Me.PictureBox12.TabIndex = 123
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(330, 320)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.Size = New System.Drawing.Size(170, 120)
        Me.PictureBox11.TabIndex = 124
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(510, 320)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox10.TabIndex = 125
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(580, 330)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 126
        Me.Label49.Text = "Perfil:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(625, 330)
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 127
        Me.Label66.Text = ""
        '
        'DataGridView3
        '
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.Location = New System.Drawing.Point(700, 10)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(160, 495)
        Me.DataGridView3.TabIndex = 128
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "X"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 131
        Me.Label50.Text = "Diámetro (D), m"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(150, 10)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(80, 20)
        Me.TextBox37.TabIndex = 132
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 133
        Me.Label51.Text = "Pendiente (S), m/m"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(150, 37)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(80, 20)
        Me.TextBox38.TabIndex = 134
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 67)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 135
        Me.Label52.Text = "Gasto (Q), m³/s"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(150, 64)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(80, 20)
        Me.TextBox39.TabIndex = 136
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 94)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 137
        Me.Label53.Text = "Coef. de Manning (n)"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(150, 91)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(80, 20)
        Me.TextBox40.TabIndex = 138
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 121)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "Coef. de Coriolis (α)"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(150, 118)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(80, 20)
        Me.TextBox41.TabIndex = 140
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(235, 40)
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 141
        Me.Label78.Text = ""
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(235, 89)
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Size = New System.Drawing.Size(80, 24)
        Me.Button12.TabIndex = 142
        Me.Button12.Text = "Manning"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(235, 116)
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Size = New System.Drawing.Size(80, 24)
        Me.Button13.TabIndex = 143
        Me.Button13.Text = "Coriolis"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox43)
        Me.GroupBox7.Controls.Add(Me.RadioButton17)
        Me.GroupBox7.Controls.Add(Me.TextBox42)
        Me.GroupBox7.Controls.Add(Me.RadioButton16)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 150)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(310, 75)
        Me.GroupBox7.TabIndex = 144
        Me.GroupBox7.Text = "Condición inicial"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabIndex = 145
        Me.RadioButton16.Text = "Tirante crítico (yc), m"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(200, 18)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(90, 20)
        Me.TextBox42.TabIndex = 146
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Checked = True
        Me.RadioButton17.TabIndex = 147
        Me.RadioButton17.Text = "Tirante inicial (y), m"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(200, 44)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(90, 20)
        Me.TextBox43.TabIndex = 148
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 233)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 149
        Me.Label56.Text = "Ubicación inicial (Li), m"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(150, 230)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(80, 20)
        Me.TextBox44.TabIndex = 150
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox45)
        Me.GroupBox8.Controls.Add(Me.RadioButton18)
        Me.GroupBox8.Controls.Add(Me.TextBox47)
        Me.GroupBox8.Controls.Add(Me.RadioButton20)
        Me.GroupBox8.Controls.Add(Me.TextBox46)
        Me.GroupBox8.Controls.Add(Me.RadioButton19)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(310, 100)
        Me.GroupBox8.TabIndex = 151
        Me.GroupBox8.Text = "Condición final"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Checked = True
        Me.RadioButton19.TabIndex = 152
        Me.RadioButton19.Text = "Tirante normal (yn), m"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(200, 18)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(90, 20)
        Me.TextBox46.TabIndex = 153
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabIndex = 154
        Me.RadioButton20.Text = "Tirante final (yf), m"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(200, 44)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(90, 20)
        Me.TextBox47.TabIndex = 155
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(10, 72)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabIndex = 156
        Me.RadioButton18.Text = "Longitud (L), m"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(200, 70)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(90, 20)
        Me.TextBox45.TabIndex = 157
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 370)
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Size = New System.Drawing.Size(90, 28)
        Me.Button4.TabIndex = 158
        Me.Button4.Text = "Calcular"
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(330, 10)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Size = New System.Drawing.Size(360, 300)
        Me.PictureBox15.TabIndex = 159
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(330, 320)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.Size = New System.Drawing.Size(170, 120)
        Me.PictureBox14.TabIndex = 160
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(510, 320)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox13.TabIndex = 161
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(580, 330)
        Me.Label97.Name = "Label97"
        Me.Label97.TabIndex = 162
        Me.Label97.Text = "Perfil:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(625, 330)
        Me.Label90.Name = "Label90"
        Me.Label90.TabIndex = 163
        Me.Label90.Text = ""
        '
        'DataGridView4
        '
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.Location = New System.Drawing.Point(700, 10)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.Size = New System.Drawing.Size(160, 495)
        Me.DataGridView4.TabIndex = 164
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "X"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'FGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 625)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FGV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flujo gradualmente variado                                        Hidra-Bas"
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculadoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
