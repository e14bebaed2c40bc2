<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicencia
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInformacion2 As System.Windows.Forms.Label
    Friend WithEvents btnRegistrar As System.Windows.Forms.Button
    Friend WithEvents btnNoRegistrar As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInformacion1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPremium As System.Windows.Forms.TextBox
    Friend WithEvents rbLicenciaUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents rbLicenciaMultiusuario As System.Windows.Forms.RadioButton
    Friend WithEvents btnMultiUsuario As System.Windows.Forms.Button
    Friend WithEvents btnLicenciaUsuario As System.Windows.Forms.Button
    Friend WithEvents btnMasInfo1 As System.Windows.Forms.Button
    Friend WithEvents btnMasInfo2 As System.Windows.Forms.Button
    Friend WithEvents txtSingle As System.Windows.Forms.TextBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicencia))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSingle = New System.Windows.Forms.TextBox
        Me.btnMasInfo1 = New System.Windows.Forms.Button
        Me.btnLicenciaUsuario = New System.Windows.Forms.Button
        Me.lblInformacion1 = New System.Windows.Forms.Label
        Me.rbLicenciaUsuario = New System.Windows.Forms.RadioButton
        Me.lblInformacion2 = New System.Windows.Forms.Label
        Me.btnRegistrar = New System.Windows.Forms.Button
        Me.btnNoRegistrar = New System.Windows.Forms.Button
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnMasInfo2 = New System.Windows.Forms.Button
        Me.btnMultiUsuario = New System.Windows.Forms.Button
        Me.txtPremium = New System.Windows.Forms.TextBox
        Me.rbLicenciaMultiusuario = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSingle)
        Me.GroupBox1.Controls.Add(Me.btnMasInfo1)
        Me.GroupBox1.Controls.Add(Me.btnLicenciaUsuario)
        Me.GroupBox1.Controls.Add(Me.lblInformacion1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(36, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 154)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtSingle
        '
        Me.txtSingle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSingle.ForeColor = System.Drawing.Color.Green
        Me.txtSingle.Location = New System.Drawing.Point(11, 28)
        Me.txtSingle.MaxLength = 9
        Me.txtSingle.Name = "txtSingle"
        Me.txtSingle.Size = New System.Drawing.Size(232, 20)
        Me.txtSingle.TabIndex = 22
        Me.txtSingle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnMasInfo1
        '
        Me.btnMasInfo1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasInfo1.ForeColor = System.Drawing.Color.Black
        Me.btnMasInfo1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMasInfo1.Location = New System.Drawing.Point(161, 81)
        Me.btnMasInfo1.Name = "btnMasInfo1"
        Me.btnMasInfo1.Size = New System.Drawing.Size(67, 20)
        Me.btnMasInfo1.TabIndex = 19
        Me.btnMasInfo1.Text = "Más info."
        Me.btnMasInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMasInfo1.UseVisualStyleBackColor = True
        '
        'btnLicenciaUsuario
        '
        Me.btnLicenciaUsuario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLicenciaUsuario.Image = CType(resources.GetObject("btnLicenciaUsuario.Image"), System.Drawing.Image)
        Me.btnLicenciaUsuario.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLicenciaUsuario.Location = New System.Drawing.Point(45, 107)
        Me.btnLicenciaUsuario.Name = "btnLicenciaUsuario"
        Me.btnLicenciaUsuario.Size = New System.Drawing.Size(183, 34)
        Me.btnLicenciaUsuario.TabIndex = 20
        Me.btnLicenciaUsuario.Text = "Obtener licencia Single"
        Me.btnLicenciaUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLicenciaUsuario.UseVisualStyleBackColor = True
        '
        'lblInformacion1
        '
        Me.lblInformacion1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion1.ForeColor = System.Drawing.Color.Green
        Me.lblInformacion1.Location = New System.Drawing.Point(12, 51)
        Me.lblInformacion1.Name = "lblInformacion1"
        Me.lblInformacion1.Size = New System.Drawing.Size(235, 46)
        Me.lblInformacion1.TabIndex = 17
        Me.lblInformacion1.Text = "Licencia que permite usar las características más generales del juego."
        Me.lblInformacion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbLicenciaUsuario
        '
        Me.rbLicenciaUsuario.AutoSize = True
        Me.rbLicenciaUsuario.Checked = True
        Me.rbLicenciaUsuario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLicenciaUsuario.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.rbLicenciaUsuario.Location = New System.Drawing.Point(36, 12)
        Me.rbLicenciaUsuario.Name = "rbLicenciaUsuario"
        Me.rbLicenciaUsuario.Size = New System.Drawing.Size(133, 17)
        Me.rbLicenciaUsuario.TabIndex = 17
        Me.rbLicenciaUsuario.TabStop = True
        Me.rbLicenciaUsuario.Text = "Licencia General"
        Me.rbLicenciaUsuario.UseVisualStyleBackColor = True
        '
        'lblInformacion2
        '
        Me.lblInformacion2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion2.ForeColor = System.Drawing.Color.Green
        Me.lblInformacion2.Location = New System.Drawing.Point(8, 45)
        Me.lblInformacion2.Name = "lblInformacion2"
        Me.lblInformacion2.Size = New System.Drawing.Size(248, 59)
        Me.lblInformacion2.TabIndex = 1
        Me.lblInformacion2.Text = "Esta licencia permite el uso del programa sin ninguna restricción pudiendo utiliz" & _
            "ar todas sus funciones."
        Me.lblInformacion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRegistrar
        '
        Me.btnRegistrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistrar.ForeColor = System.Drawing.Color.Black
        Me.btnRegistrar.Image = CType(resources.GetObject("btnRegistrar.Image"), System.Drawing.Image)
        Me.btnRegistrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRegistrar.Location = New System.Drawing.Point(179, 368)
        Me.btnRegistrar.Name = "btnRegistrar"
        Me.btnRegistrar.Size = New System.Drawing.Size(85, 27)
        Me.btnRegistrar.TabIndex = 3
        Me.btnRegistrar.Text = "Registrar"
        Me.btnRegistrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRegistrar.UseVisualStyleBackColor = True
        '
        'btnNoRegistrar
        '
        Me.btnNoRegistrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNoRegistrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoRegistrar.ForeColor = System.Drawing.Color.Black
        Me.btnNoRegistrar.Image = CType(resources.GetObject("btnNoRegistrar.Image"), System.Drawing.Image)
        Me.btnNoRegistrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNoRegistrar.Location = New System.Drawing.Point(53, 368)
        Me.btnNoRegistrar.Name = "btnNoRegistrar"
        Me.btnNoRegistrar.Size = New System.Drawing.Size(101, 27)
        Me.btnNoRegistrar.TabIndex = 4
        Me.btnNoRegistrar.Text = "No registrar"
        Me.btnNoRegistrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNoRegistrar.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LinkLabel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabel3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 403)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(311, 43)
        Me.LinkLabel3.TabIndex = 16
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Para más información visite www.renvitro.example"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnMasInfo2)
        Me.GroupBox2.Controls.Add(Me.btnMultiUsuario)
        Me.GroupBox2.Controls.Add(Me.txtPremium)
        Me.GroupBox2.Controls.Add(Me.lblInformacion2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(36, 207)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(262, 155)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'btnMasInfo2
        '
        Me.btnMasInfo2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasInfo2.ForeColor = System.Drawing.Color.Black
        Me.btnMasInfo2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMasInfo2.Location = New System.Drawing.Point(176, 87)
        Me.btnMasInfo2.Name = "btnMasInfo2"
        Me.btnMasInfo2.Size = New System.Drawing.Size(67, 20)
        Me.btnMasInfo2.TabIndex = 21
        Me.btnMasInfo2.Text = "Más info."
        Me.btnMasInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMasInfo2.UseVisualStyleBackColor = True
        '
        'btnMultiUsuario
        '
        Me.btnMultiUsuario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMultiUsuario.Image = CType(resources.GetObject("btnMultiUsuario.Image"), System.Drawing.Image)
        Me.btnMultiUsuario.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMultiUsuario.Location = New System.Drawing.Point(45, 115)
        Me.btnMultiUsuario.Name = "btnMultiUsuario"
        Me.btnMultiUsuario.Size = New System.Drawing.Size(198, 32)
        Me.btnMultiUsuario.TabIndex = 19
        Me.btnMultiUsuario.Text = "Obtener licencia Premium"
        Me.btnMultiUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMultiUsuario.UseVisualStyleBackColor = True
        '
        'txtPremium
        '
        Me.txtPremium.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPremium.ForeColor = System.Drawing.Color.Green
        Me.txtPremium.Location = New System.Drawing.Point(17, 22)
        Me.txtPremium.MaxLength = 9
        Me.txtPremium.Name = "txtPremium"
        Me.txtPremium.Size = New System.Drawing.Size(232, 20)
        Me.txtPremium.TabIndex = 0
        Me.txtPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbLicenciaMultiusuario
        '
        Me.rbLicenciaMultiusuario.AutoSize = True
        Me.rbLicenciaMultiusuario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLicenciaMultiusuario.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.rbLicenciaMultiusuario.Location = New System.Drawing.Point(38, 193)
        Me.rbLicenciaMultiusuario.Name = "rbLicenciaMultiusuario"
        Me.rbLicenciaMultiusuario.Size = New System.Drawing.Size(140, 17)
        Me.rbLicenciaMultiusuario.TabIndex = 18
        Me.rbLicenciaMultiusuario.TabStop = True
        Me.rbLicenciaMultiusuario.Text = "Licencia Premium"
        Me.rbLicenciaMultiusuario.UseVisualStyleBackColor = True
        '
        'frmLicencia
        '
        Me.AcceptButton = Me.btnRegistrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnNoRegistrar
        Me.ClientSize = New System.Drawing.Size(311, 446)
        Me.Controls.Add(Me.rbLicenciaMultiusuario)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.rbLicenciaUsuario)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.btnNoRegistrar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnRegistrar)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLicencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licencia"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
