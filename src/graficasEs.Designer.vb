<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graficasEs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graficasEs))
        Me.cgPuntoXY = New System.Windows.Forms.GroupBox()
        Me.ctCoordY = New System.Windows.Forms.TextBox()
        Me.ctCoordX = New System.Windows.Forms.TextBox()
        Me.etCoordY = New System.Windows.Forms.Label()
        Me.etCoordX = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ciFuncion = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cgPuntoXY.SuspendLayout()
        CType(Me.ciFuncion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cgPuntoXY
        '
        Me.cgPuntoXY.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cgPuntoXY.Controls.Add(Me.ctCoordY)
        Me.cgPuntoXY.Controls.Add(Me.ctCoordX)
        Me.cgPuntoXY.Controls.Add(Me.etCoordY)
        Me.cgPuntoXY.Controls.Add(Me.etCoordX)
        Me.cgPuntoXY.Controls.Add(Me.Label2)
        Me.cgPuntoXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cgPuntoXY.Location = New System.Drawing.Point(13, 1)
        Me.cgPuntoXY.Name = "cgPuntoXY"
        Me.cgPuntoXY.Size = New System.Drawing.Size(258, 62)
        Me.cgPuntoXY.TabIndex = 13
        Me.cgPuntoXY.TabStop = False
        Me.cgPuntoXY.Text = "Punto:"
        '
        'ctCoordY
        '
        Me.ctCoordY.Location = New System.Drawing.Point(172, 25)
        Me.ctCoordY.Name = "ctCoordY"
        Me.ctCoordY.Size = New System.Drawing.Size(85, 26)
        Me.ctCoordY.TabIndex = 3
        Me.ctCoordY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ctCoordX
        '
        Me.ctCoordX.Location = New System.Drawing.Point(22, 25)
        Me.ctCoordX.Name = "ctCoordX"
        Me.ctCoordX.Size = New System.Drawing.Size(77, 26)
        Me.ctCoordX.TabIndex = 2
        Me.ctCoordX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'etCoordY
        '
        Me.etCoordY.AutoSize = True
        Me.etCoordY.Location = New System.Drawing.Point(100, 28)
        Me.etCoordY.Name = "etCoordY"
        Me.etCoordY.Size = New System.Drawing.Size(49, 20)
        Me.etCoordY.TabIndex = 1
        Me.etCoordY.Text = "Y cos"
        '
        'etCoordX
        '
        Me.etCoordX.AutoSize = True
        Me.etCoordX.Location = New System.Drawing.Point(3, 28)
        Me.etCoordX.Name = "etCoordX"
        Me.etCoordX.Size = New System.Drawing.Size(20, 20)
        Me.etCoordX.TabIndex = 0
        Me.etCoordX.Text = "E"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "(Q)"
        '
        'ciFuncion
        '
        Me.ciFuncion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ciFuncion.BackColor = System.Drawing.Color.White
        Me.ciFuncion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ciFuncion.Location = New System.Drawing.Point(13, 69)
        Me.ciFuncion.Name = "ciFuncion"
        Me.ciFuncion.Size = New System.Drawing.Size(527, 258)
        Me.ciFuncion.TabIndex = 12
        Me.ciFuncion.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(277, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 45)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Intrucciones: Para desplegar las coordenadas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (X, Y" & _
    ") presionar el botón principal del mouse " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  y desplazarse  sobre la gráfica."
        '
        'graficasEs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 333)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cgPuntoXY)
        Me.Controls.Add(Me.ciFuncion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "graficasEs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gráfica"
        Me.cgPuntoXY.ResumeLayout(False)
        Me.cgPuntoXY.PerformLayout()
        CType(Me.ciFuncion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cgPuntoXY As System.Windows.Forms.GroupBox
    Private WithEvents ctCoordY As System.Windows.Forms.TextBox
    Private WithEvents ctCoordX As System.Windows.Forms.TextBox
    Private WithEvents etCoordY As System.Windows.Forms.Label
    Private WithEvents etCoordX As System.Windows.Forms.Label
    Private WithEvents ciFuncion As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label

End Class
