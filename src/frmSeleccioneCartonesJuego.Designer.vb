<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeleccioneCartonesJuego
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeleccioneCartonesJuego))
        Me.gbListas = New System.Windows.Forms.GroupBox
        Me.cbNoCartones = New System.Windows.Forms.CheckBox
        Me.clbCartones = New System.Windows.Forms.CheckedListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbSeries = New System.Windows.Forms.ListBox
        Me.cbAvisarPremio = New System.Windows.Forms.CheckBox
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.btnMarcar = New System.Windows.Forms.Button
        Me.btnDesmarcar = New System.Windows.Forms.Button
        Me.gbListas.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbListas
        '
        Me.gbListas.Controls.Add(Me.btnDesmarcar)
        Me.gbListas.Controls.Add(Me.btnMarcar)
        Me.gbListas.Controls.Add(Me.clbCartones)
        Me.gbListas.Controls.Add(Me.Label2)
        Me.gbListas.Controls.Add(Me.Label1)
        Me.gbListas.Controls.Add(Me.lbSeries)
        Me.gbListas.Location = New System.Drawing.Point(12, 8)
        Me.gbListas.Name = "gbListas"
        Me.gbListas.Size = New System.Drawing.Size(381, 193)
        Me.gbListas.TabIndex = 0
        Me.gbListas.TabStop = False
        Me.gbListas.Text = "Selección de los cartones con los que desea jugar"
        '
        'cbNoCartones
        '
        Me.cbNoCartones.ForeColor = System.Drawing.Color.Green
        Me.cbNoCartones.Location = New System.Drawing.Point(12, 264)
        Me.cbNoCartones.Name = "cbNoCartones"
        Me.cbNoCartones.Size = New System.Drawing.Size(26, 10)
        Me.cbNoCartones.TabIndex = 6
        Me.cbNoCartones.Text = "Jugar con los cartones guardados"
        Me.cbNoCartones.UseVisualStyleBackColor = True
        Me.cbNoCartones.Visible = False
        '
        'clbCartones
        '
        Me.clbCartones.CheckOnClick = True
        Me.clbCartones.FormattingEnabled = True
        Me.clbCartones.Location = New System.Drawing.Point(175, 41)
        Me.clbCartones.MultiColumn = True
        Me.clbCartones.Name = "clbCartones"
        Me.clbCartones.Size = New System.Drawing.Size(192, 124)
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
        Me.lbSeries.Size = New System.Drawing.Size(139, 147)
        Me.lbSeries.TabIndex = 0
        '
        'cbAvisarPremio
        '
        Me.cbAvisarPremio.ForeColor = System.Drawing.Color.Green
        Me.cbAvisarPremio.Location = New System.Drawing.Point(12, 207)
        Me.cbAvisarPremio.Name = "cbAvisarPremio"
        Me.cbAvisarPremio.Size = New System.Drawing.Size(381, 42)
        Me.cbAvisarPremio.TabIndex = 3
        Me.cbAvisarPremio.Text = "Avisar y pausar el sorteo si existe algún premio con los cartones jugados. (Han d" & _
            "e ser cartones de las series guardadas en Pc_bingo)."
        Me.cbAvisarPremio.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(160, 248)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(71, 26)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnMarcar
        '
        Me.btnMarcar.Location = New System.Drawing.Point(175, 167)
        Me.btnMarcar.Name = "btnMarcar"
        Me.btnMarcar.Size = New System.Drawing.Size(80, 22)
        Me.btnMarcar.TabIndex = 5
        Me.btnMarcar.Text = "Marcar todo"
        Me.btnMarcar.UseVisualStyleBackColor = True
        '
        'btnDesmarcar
        '
        Me.btnDesmarcar.Location = New System.Drawing.Point(261, 167)
        Me.btnDesmarcar.Name = "btnDesmarcar"
        Me.btnDesmarcar.Size = New System.Drawing.Size(106, 22)
        Me.btnDesmarcar.TabIndex = 6
        Me.btnDesmarcar.Text = "Desmarcar todo"
        Me.btnDesmarcar.UseVisualStyleBackColor = True
        '
        'frmSeleccioneCartonesJuego
        '
        Me.AcceptButton = Me.btnCerrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(405, 282)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.cbNoCartones)
        Me.Controls.Add(Me.cbAvisarPremio)
        Me.Controls.Add(Me.gbListas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSeleccioneCartonesJuego"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selección de los cartones del juego"
        Me.gbListas.ResumeLayout(False)
        Me.gbListas.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbListas As System.Windows.Forms.GroupBox
    Friend WithEvents cbAvisarPremio As System.Windows.Forms.CheckBox
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbSeries As System.Windows.Forms.ListBox
    Friend WithEvents clbCartones As System.Windows.Forms.CheckedListBox
    Friend WithEvents cbNoCartones As System.Windows.Forms.CheckBox
    Friend WithEvents btnDesmarcar As System.Windows.Forms.Button
    Friend WithEvents btnMarcar As System.Windows.Forms.Button

End Class
