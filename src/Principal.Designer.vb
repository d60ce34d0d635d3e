<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.Geometria = New System.Windows.Forms.Button()
        Me.T_Normal = New System.Windows.Forms.Button()
        Me.T_Critico = New System.Windows.Forms.Button()
        Me.Salto_Hidra = New System.Windows.Forms.Button()
        Me.F_G_Variado = New System.Windows.Forms.Button()
        Me.F_E_Variado = New System.Windows.Forms.Button()
        Me.E_Control = New System.Windows.Forms.Button()
        Me.E_especifica = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Geometria
        '
        Me.Geometria.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Geometria.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Geometria.Location = New System.Drawing.Point(16, 25)
        Me.Geometria.Name = "Geometria"
        Me.Geometria.Size = New System.Drawing.Size(142, 100)
        Me.Geometria.TabIndex = 2
        Me.Geometria.Text = "Geometría"
        Me.Geometria.UseVisualStyleBackColor = False
        '
        'T_Normal
        '
        Me.T_Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Normal.Location = New System.Drawing.Point(179, 25)
        Me.T_Normal.Name = "T_Normal"
        Me.T_Normal.Size = New System.Drawing.Size(142, 100)
        Me.T_Normal.TabIndex = 3
        Me.T_Normal.Text = "Flujo normal"
        Me.T_Normal.UseVisualStyleBackColor = True
        '
        'T_Critico
        '
        Me.T_Critico.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_Critico.BackColor = System.Drawing.Color.LightSteelBlue
        Me.T_Critico.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Critico.Location = New System.Drawing.Point(356, 25)
        Me.T_Critico.Name = "T_Critico"
        Me.T_Critico.Size = New System.Drawing.Size(142, 100)
        Me.T_Critico.TabIndex = 4
        Me.T_Critico.Text = "Flujo crítico"
        Me.T_Critico.UseVisualStyleBackColor = False
        '
        'Salto_Hidra
        '
        Me.Salto_Hidra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Salto_Hidra.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salto_Hidra.Location = New System.Drawing.Point(16, 370)
        Me.Salto_Hidra.Name = "Salto_Hidra"
        Me.Salto_Hidra.Size = New System.Drawing.Size(142, 100)
        Me.Salto_Hidra.TabIndex = 6
        Me.Salto_Hidra.Text = "Salto hidráulico"
        Me.Salto_Hidra.UseVisualStyleBackColor = True
        '
        'F_G_Variado
        '
        Me.F_G_Variado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.F_G_Variado.BackColor = System.Drawing.Color.LightSteelBlue
        Me.F_G_Variado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F_G_Variado.Location = New System.Drawing.Point(179, 370)
        Me.F_G_Variado.Name = "F_G_Variado"
        Me.F_G_Variado.Size = New System.Drawing.Size(142, 100)
        Me.F_G_Variado.TabIndex = 7
        Me.F_G_Variado.Text = "Flujo gradualmente variado"
        Me.F_G_Variado.UseVisualStyleBackColor = False
        '
        'F_E_Variado
        '
        Me.F_E_Variado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.F_E_Variado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F_E_Variado.Location = New System.Drawing.Point(340, 370)
        Me.F_E_Variado.Name = "F_E_Variado"
        Me.F_E_Variado.Size = New System.Drawing.Size(142, 100)
        Me.F_E_Variado.TabIndex = 8
        Me.F_E_Variado.Text = "Flujo espacialmente variado"
        Me.F_E_Variado.UseVisualStyleBackColor = True
        '
        'E_Control
        '
        Me.E_Control.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.E_Control.BackColor = System.Drawing.Color.LightSteelBlue
        Me.E_Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Control.Location = New System.Drawing.Point(517, 370)
        Me.E_Control.Name = "E_Control"
        Me.E_Control.Size = New System.Drawing.Size(142, 100)
        Me.E_Control.TabIndex = 9
        Me.E_Control.Text = "Estructuras de control"
        Me.E_Control.UseVisualStyleBackColor = False
        '
        'E_especifica
        '
        Me.E_especifica.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.E_especifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_especifica.Location = New System.Drawing.Point(517, 25)
        Me.E_especifica.Name = "E_especifica"
        Me.E_especifica.Size = New System.Drawing.Size(142, 100)
        Me.E_especifica.TabIndex = 11
        Me.E_especifica.Text = "Energía especifica "
        Me.E_especifica.UseVisualStyleBackColor = True
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.principal
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(673, 520)
        Me.Controls.Add(Me.E_especifica)
        Me.Controls.Add(Me.E_Control)
        Me.Controls.Add(Me.F_E_Variado)
        Me.Controls.Add(Me.F_G_Variado)
        Me.Controls.Add(Me.Salto_Hidra)
        Me.Controls.Add(Me.T_Critico)
        Me.Controls.Add(Me.T_Normal)
        Me.Controls.Add(Me.Geometria)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(689, 558)
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HIDRA-BAS"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Geometria As System.Windows.Forms.Button
    Friend WithEvents T_Normal As System.Windows.Forms.Button
    Friend WithEvents T_Critico As System.Windows.Forms.Button
    Friend WithEvents Salto_Hidra As System.Windows.Forms.Button
    Friend WithEvents F_G_Variado As System.Windows.Forms.Button
    Friend WithEvents F_E_Variado As System.Windows.Forms.Button
    Friend WithEvents E_Control As System.Windows.Forms.Button
    Friend WithEvents E_especifica As System.Windows.Forms.Button
End Class
