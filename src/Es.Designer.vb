<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Es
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Trapecial = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.Trapecial.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Trapecial)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(796, 416)
        Me.TabControl1.TabIndex = 0
        '
        'Trapecial
        '
        Me.Trapecial.Controls.Add(Me.DataGridView5)
        Me.Trapecial.Controls.Add(Me.PictureBox1)
        Me.Trapecial.Controls.Add(Me.Button2)
        Me.Trapecial.Controls.Add(Me.Button1)
        Me.Trapecial.Controls.Add(Me.TextBox9)
        Me.Trapecial.Controls.Add(Me.Label9)
        Me.Trapecial.Controls.Add(Me.TextBox8)
        Me.Trapecial.Controls.Add(Me.Label8)
        Me.Trapecial.Controls.Add(Me.TextBox7)
        Me.Trapecial.Controls.Add(Me.Label7)
        Me.Trapecial.Controls.Add(Me.TextBox6)
        Me.Trapecial.Controls.Add(Me.Label6)
        Me.Trapecial.Controls.Add(Me.TextBox5)
        Me.Trapecial.Controls.Add(Me.Label5)
        Me.Trapecial.Controls.Add(Me.TextBox4)
        Me.Trapecial.Controls.Add(Me.Label4)
        Me.Trapecial.Controls.Add(Me.TextBox3)
        Me.Trapecial.Controls.Add(Me.Label3)
        Me.Trapecial.Controls.Add(Me.TextBox2)
        Me.Trapecial.Controls.Add(Me.Label2)
        Me.Trapecial.Controls.Add(Me.TextBox1)
        Me.Trapecial.Controls.Add(Me.Label1)
        Me.Trapecial.Location = New System.Drawing.Point(4, 22)
        Me.Trapecial.Name = "Trapecial"
        Me.Trapecial.Padding = New System.Windows.Forms.Padding(3)
        Me.Trapecial.UseVisualStyleBackColor = True
        Me.Trapecial.Size = New System.Drawing.Size(788, 390)
        Me.Trapecial.TabIndex = 1
        Me.Trapecial.Text = "Trapecial"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView6)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Size = New System.Drawing.Size(788, 390)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Circular"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView7)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.TextBox23)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Size = New System.Drawing.Size(788, 390)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Parábola"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView8)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.TextBox24)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Size = New System.Drawing.Size(788, 390)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "Herradura"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Base (b), m"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(155, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Talud izquierdo (k)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(155, 45)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Talud derecho (k1)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(155, 75)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 20)
        Me.TextBox3.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Tirante (y), m"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(155, 105)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Gasto (Q), m³/s"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(155, 135)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        Me.TextBox5.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Coef. de Coriolis (α)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(155, 165)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        Me.TextBox6.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Energía específica (E), m"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(155, 215)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(80, 20)
        Me.TextBox7.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Tirante alterno, m"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(155, 245)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(80, 20)
        Me.TextBox8.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 278)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Energía mínima (Emin), m"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(155, 275)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(80, 20)
        Me.TextBox9.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 320)
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Calcular"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(125, 320)
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Coriolis"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(250, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Size = New System.Drawing.Size(330, 350)
        Me.PictureBox1.TabIndex = 25
        '
        'DataGridView5
        '
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.Location = New System.Drawing.Point(590, 10)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.Size = New System.Drawing.Size(190, 350)
        Me.DataGridView5.TabIndex = 26
        '
        'Column1
        '
        Me.Column1.HeaderText = "E"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "y"
        Me.Column2.Name = "Column2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Diámetro (D), m"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(155, 15)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 20)
        Me.TextBox10.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Tirante (y), m"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(155, 45)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(80, 20)
        Me.TextBox11.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Gasto (Q), m³/s"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(155, 75)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(80, 20)
        Me.TextBox12.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "Coef. de Coriolis (α)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(155, 105)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(80, 20)
        Me.TextBox13.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 218)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Energía específica (E), m"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(155, 215)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(80, 20)
        Me.TextBox14.TabIndex = 38
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(15, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Tirante alterno, m"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(155, 245)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(80, 20)
        Me.TextBox15.TabIndex = 40
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 278)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Energía mínima (Emin), m"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(155, 275)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(80, 20)
        Me.TextBox16.TabIndex = 42
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 320)
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Size = New System.Drawing.Size(90, 28)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "Calcular"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(125, 320)
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Size = New System.Drawing.Size(90, 28)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "Coriolis"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(250, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Size = New System.Drawing.Size(330, 350)
        Me.PictureBox2.TabIndex = 45
        '
        'DataGridView6
        '
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4})
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.Location = New System.Drawing.Point(590, 10)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.Size = New System.Drawing.Size(190, 350)
        Me.DataGridView6.TabIndex = 46
        '
        'Column3
        '
        Me.Column3.HeaderText = "E"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "y"
        Me.Column4.Name = "Column4"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "Parámetro (k)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(155, 15)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(80, 20)
        Me.TextBox17.TabIndex = 50
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "Tirante (y), m"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(155, 45)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(80, 20)
        Me.TextBox18.TabIndex = 52
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "Gasto (Q), m³/s"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(155, 75)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(80, 20)
        Me.TextBox19.TabIndex = 54
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Coef. de Coriolis (α)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(155, 105)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(80, 20)
        Me.TextBox20.TabIndex = 56
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 57
        Me.Label21.Text = "Energía específica (E), m"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(155, 215)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(80, 20)
        Me.TextBox21.TabIndex = 58
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Tirante alterno, m"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(155, 245)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(80, 20)
        Me.TextBox22.TabIndex = 60
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(15, 278)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "Energía mínima (Emin), m"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(155, 275)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(80, 20)
        Me.TextBox23.TabIndex = 62
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(15, 320)
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Size = New System.Drawing.Size(90, 28)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "Calcular"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(125, 320)
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Size = New System.Drawing.Size(90, 28)
        Me.Button6.TabIndex = 64
        Me.Button6.Text = "Coriolis"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(250, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Size = New System.Drawing.Size(330, 350)
        Me.PictureBox3.TabIndex = 65
        '
        'DataGridView7
        '
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Column6})
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.Location = New System.Drawing.Point(590, 10)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.Size = New System.Drawing.Size(190, 350)
        Me.DataGridView7.TabIndex = 66
        '
        'Column5
        '
        Me.Column5.HeaderText = "E"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "y"
        Me.Column6.Name = "Column6"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "Diámetro (D), m"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(155, 15)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 20)
        Me.TextBox24.TabIndex = 70
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(15, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "Tirante (y), m"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(155, 45)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(80, 20)
        Me.TextBox25.TabIndex = 72
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 78)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "Gasto (Q), m³/s"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(155, 75)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(80, 20)
        Me.TextBox26.TabIndex = 74
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(15, 108)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "Coef. de Coriolis (α)"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(155, 105)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(80, 20)
        Me.TextBox27.TabIndex = 76
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(15, 218)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 77
        Me.Label28.Text = "Energía específica (E), m"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(155, 215)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(80, 20)
        Me.TextBox28.TabIndex = 78
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "Tirante alterno, m"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(155, 245)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(80, 20)
        Me.TextBox29.TabIndex = 80
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 278)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 81
        Me.Label30.Text = "Energía mínima (Emin), m"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(155, 275)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(80, 20)
        Me.TextBox30.TabIndex = 82
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(15, 320)
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Size = New System.Drawing.Size(90, 28)
        Me.Button7.TabIndex = 83
        Me.Button7.Text = "Calcular"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(125, 320)
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Size = New System.Drawing.Size(90, 28)
        Me.Button8.TabIndex = 84
        Me.Button8.Text = "Coriolis"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(250, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Size = New System.Drawing.Size(330, 350)
        Me.PictureBox4.TabIndex = 85
        '
        'DataGridView8
        '
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8})
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.Location = New System.Drawing.Point(590, 10)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.Size = New System.Drawing.Size(190, 350)
        Me.DataGridView8.TabIndex = 86
        '
        'Column7
        '
        Me.Column7.HeaderText = "E"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "y"
        Me.Column8.Name = "Column8"
        '
        'Es
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 440)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Es"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Energía específica                                        Hidra-Bas"
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Trapecial.ResumeLayout(False)
        Me.Trapecial.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Trapecial As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
