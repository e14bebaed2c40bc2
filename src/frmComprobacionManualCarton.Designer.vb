<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComprobacionManualCarton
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComprobacionManualCarton))
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.btnComprobarEnSerie = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.clbCartones = New System.Windows.Forms.CheckedListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbSeries = New System.Windows.Forms.ListBox
        Me.btnComprobarCarton = New System.Windows.Forms.Button
        Me.pPanel = New System.Windows.Forms.Panel
        Me.txtLineas = New System.Windows.Forms.TextBox
        Me.txtBingo = New System.Windows.Forms.TextBox
        Me.btnCerrarPanel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.pPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(22, 206)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(71, 26)
        Me.btnCerrar.TabIndex = 8
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnComprobarEnSerie
        '
        Me.btnComprobarEnSerie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComprobarEnSerie.Image = CType(resources.GetObject("btnComprobarEnSerie.Image"), System.Drawing.Image)
        Me.btnComprobarEnSerie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnComprobarEnSerie.Location = New System.Drawing.Point(99, 206)
        Me.btnComprobarEnSerie.Name = "btnComprobarEnSerie"
        Me.btnComprobarEnSerie.Size = New System.Drawing.Size(131, 26)
        Me.btnComprobarEnSerie.TabIndex = 7
        Me.btnComprobarEnSerie.Text = "Comprobar serie"
        Me.btnComprobarEnSerie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnComprobarEnSerie.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.clbCartones)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbSeries)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 188)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione la serie o el cartón que desea comprobar"
        '
        'clbCartones
        '
        Me.clbCartones.CheckOnClick = True
        Me.clbCartones.FormattingEnabled = True
        Me.clbCartones.Location = New System.Drawing.Point(175, 41)
        Me.clbCartones.Name = "clbCartones"
        Me.clbCartones.Size = New System.Drawing.Size(181, 139)
        Me.clbCartones.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(172, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Seleccione los cartones"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(15, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Seleccione una serie creada"
        '
        'lbSeries
        '
        Me.lbSeries.FormattingEnabled = True
        Me.lbSeries.Location = New System.Drawing.Point(18, 41)
        Me.lbSeries.Name = "lbSeries"
        Me.lbSeries.Size = New System.Drawing.Size(139, 134)
        Me.lbSeries.TabIndex = 0
        '
        'btnComprobarCarton
        '
        Me.btnComprobarCarton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComprobarCarton.Image = CType(resources.GetObject("btnComprobarCarton.Image"), System.Drawing.Image)
        Me.btnComprobarCarton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnComprobarCarton.Location = New System.Drawing.Point(236, 206)
        Me.btnComprobarCarton.Name = "btnComprobarCarton"
        Me.btnComprobarCarton.Size = New System.Drawing.Size(161, 26)
        Me.btnComprobarCarton.TabIndex = 9
        Me.btnComprobarCarton.Text = "Comprobar cartones"
        Me.btnComprobarCarton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnComprobarCarton.UseVisualStyleBackColor = True
        '
        'pPanel
        '
        Me.pPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pPanel.Controls.Add(Me.txtLineas)
        Me.pPanel.Controls.Add(Me.txtBingo)
        Me.pPanel.Controls.Add(Me.btnCerrarPanel)
        Me.pPanel.Location = New System.Drawing.Point(22, 10)
        Me.pPanel.Name = "pPanel"
        Me.pPanel.Size = New System.Drawing.Size(375, 190)
        Me.pPanel.TabIndex = 10
        Me.pPanel.Visible = False
        '
        'txtLineas
        '
        Me.txtLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineas.ForeColor = System.Drawing.Color.Blue
        Me.txtLineas.Location = New System.Drawing.Point(17, 96)
        Me.txtLineas.Multiline = True
        Me.txtLineas.Name = "txtLineas"
        Me.txtLineas.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLineas.Size = New System.Drawing.Size(338, 70)
        Me.txtLineas.TabIndex = 2
        '
        'txtBingo
        '
        Me.txtBingo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBingo.ForeColor = System.Drawing.Color.Blue
        Me.txtBingo.Location = New System.Drawing.Point(17, 20)
        Me.txtBingo.Multiline = True
        Me.txtBingo.Name = "txtBingo"
        Me.txtBingo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtBingo.Size = New System.Drawing.Size(338, 70)
        Me.txtBingo.TabIndex = 1
        '
        'btnCerrarPanel
        '
        Me.btnCerrarPanel.Location = New System.Drawing.Point(270, 187)
        Me.btnCerrarPanel.Name = "btnCerrarPanel"
        Me.btnCerrarPanel.Size = New System.Drawing.Size(66, 23)
        Me.btnCerrarPanel.TabIndex = 0
        Me.btnCerrarPanel.Text = "Cerrar"
        Me.btnCerrarPanel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrarPanel.UseVisualStyleBackColor = True
        '
        'frmComprobacionManualCarton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(409, 241)
        Me.Controls.Add(Me.pPanel)
        Me.Controls.Add(Me.btnComprobarCarton)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnComprobarEnSerie)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmComprobacionManualCarton"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comprobación manual"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pPanel.ResumeLayout(False)
        Me.pPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnComprobarEnSerie As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents clbCartones As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbSeries As System.Windows.Forms.ListBox
    Friend WithEvents btnComprobarCarton As System.Windows.Forms.Button
    Friend WithEvents pPanel As System.Windows.Forms.Panel
    Friend WithEvents btnCerrarPanel As System.Windows.Forms.Button
    Friend WithEvents txtLineas As System.Windows.Forms.TextBox
    Friend WithEvents txtBingo As System.Windows.Forms.TextBox
End Class
