<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCantarPremio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCantarPremio))
        Me.lblPremio = New System.Windows.Forms.Label
        Me.btnCorrecto = New System.Windows.Forms.Button
        Me.btnNoCorrecto = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPremio
        '
        Me.lblPremio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPremio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPremio.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPremio.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPremio.ForeColor = System.Drawing.Color.Red
        Me.lblPremio.Location = New System.Drawing.Point(0, 0)
        Me.lblPremio.Name = "lblPremio"
        Me.lblPremio.Size = New System.Drawing.Size(440, 81)
        Me.lblPremio.TabIndex = 0
        Me.lblPremio.Text = "¡Han cantado línea! Compruebe si es correcto con los números que ya han salido.""" & _
            ""
        Me.lblPremio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCorrecto
        '
        Me.btnCorrecto.Image = CType(resources.GetObject("btnCorrecto.Image"), System.Drawing.Image)
        Me.btnCorrecto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCorrecto.Location = New System.Drawing.Point(226, 13)
        Me.btnCorrecto.Name = "btnCorrecto"
        Me.btnCorrecto.Size = New System.Drawing.Size(187, 44)
        Me.btnCorrecto.TabIndex = 1
        Me.btnCorrecto.Text = "La línea ha no sido correcta"
        Me.btnCorrecto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCorrecto.UseVisualStyleBackColor = True
        '
        'btnNoCorrecto
        '
        Me.btnNoCorrecto.Image = CType(resources.GetObject("btnNoCorrecto.Image"), System.Drawing.Image)
        Me.btnNoCorrecto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNoCorrecto.Location = New System.Drawing.Point(23, 13)
        Me.btnNoCorrecto.Name = "btnNoCorrecto"
        Me.btnNoCorrecto.Size = New System.Drawing.Size(186, 44)
        Me.btnNoCorrecto.TabIndex = 2
        Me.btnNoCorrecto.Text = "La línea ha no sido correcta"
        Me.btnNoCorrecto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNoCorrecto.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnCorrecto)
        Me.Panel1.Controls.Add(Me.btnNoCorrecto)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 67)
        Me.Panel1.TabIndex = 3
        '
        'frmCantarPremio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 143)
        Me.Controls.Add(Me.lblPremio)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmCantarPremio"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Premio cantado"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPremio As System.Windows.Forms.Label
    Friend WithEvents btnCorrecto As System.Windows.Forms.Button
    Friend WithEvents btnNoCorrecto As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
