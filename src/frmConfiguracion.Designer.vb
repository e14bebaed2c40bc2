<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguracion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracion))
        Me.tbPestañas = New System.Windows.Forms.TabControl()
        Me.tbTiempos = New System.Windows.Forms.TabPage()
        Me.nudTimepoEntreBolas = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudTiempoAntesSorteo = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbPremios = New System.Windows.Forms.TabPage()
        Me.nudPorcentajeLinea = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDineroJugado = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbJugarDinero = New System.Windows.Forms.CheckBox()
        Me.tbCartones = New System.Windows.Forms.TabPage()
        Me.cbJugarConCartonesPC = New System.Windows.Forms.CheckBox()
        Me.cbAvisarPremio = New System.Windows.Forms.CheckBox()
        Me.tbOtros = New System.Windows.Forms.TabPage()
        Me.pColor = New System.Windows.Forms.Panel()
        Me.btnColor = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbSonido = New System.Windows.Forms.CheckBox()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.cdColor = New System.Windows.Forms.ColorDialog()
        Me.tbPestañas.SuspendLayout()
        Me.tbTiempos.SuspendLayout()
        CType(Me.nudTimepoEntreBolas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTiempoAntesSorteo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPremios.SuspendLayout()
        CType(Me.nudPorcentajeLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCartones.SuspendLayout()
        Me.tbOtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbPestañas
        '
        Me.tbPestañas.Controls.Add(Me.tbTiempos)
        Me.tbPestañas.Controls.Add(Me.tbPremios)
        Me.tbPestañas.Controls.Add(Me.tbCartones)
        Me.tbPestañas.Controls.Add(Me.tbOtros)
        Me.tbPestañas.Location = New System.Drawing.Point(12, 12)
        Me.tbPestañas.Name = "tbPestañas"
        Me.tbPestañas.SelectedIndex = 0
        Me.tbPestañas.Size = New System.Drawing.Size(305, 155)
        Me.tbPestañas.TabIndex = 0
        '
        'tbTiempos
        '
        Me.tbTiempos.Controls.Add(Me.nudTimepoEntreBolas)
        Me.tbTiempos.Controls.Add(Me.Label2)
        Me.tbTiempos.Controls.Add(Me.nudTiempoAntesSorteo)
        Me.tbTiempos.Controls.Add(Me.Label1)
        Me.tbTiempos.Location = New System.Drawing.Point(4, 22)
        Me.tbTiempos.Name = "tbTiempos"
        Me.tbTiempos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbTiempos.Size = New System.Drawing.Size(297, 129)
        Me.tbTiempos.TabIndex = 0
        Me.tbTiempos.Text = "Tiempos"
        Me.tbTiempos.UseVisualStyleBackColor = True
        '
        'nudTimepoEntreBolas
        '
        Me.nudTimepoEntreBolas.Location = New System.Drawing.Point(215, 68)
        Me.nudTimepoEntreBolas.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudTimepoEntreBolas.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTimepoEntreBolas.Name = "nudTimepoEntreBolas"
        Me.nudTimepoEntreBolas.Size = New System.Drawing.Size(36, 20)
        Me.nudTimepoEntreBolas.TabIndex = 3
        Me.nudTimepoEntreBolas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudTimepoEntreBolas.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(28, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tiempo entre bola y bola en el sorteo"
        '
        'nudTiempoAntesSorteo
        '
        Me.nudTiempoAntesSorteo.Location = New System.Drawing.Point(215, 25)
        Me.nudTiempoAntesSorteo.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudTiempoAntesSorteo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTiempoAntesSorteo.Name = "nudTiempoAntesSorteo"
        Me.nudTiempoAntesSorteo.Size = New System.Drawing.Size(36, 20)
        Me.nudTiempoAntesSorteo.TabIndex = 1
        Me.nudTiempoAntesSorteo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudTiempoAntesSorteo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(28, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tiempo antes de comenzar el sorteo"
        '
        'tbPremios
        '
        Me.tbPremios.Controls.Add(Me.nudPorcentajeLinea)
        Me.tbPremios.Controls.Add(Me.Label4)
        Me.tbPremios.Controls.Add(Me.txtDineroJugado)
        Me.tbPremios.Controls.Add(Me.Label3)
        Me.tbPremios.Controls.Add(Me.cbJugarDinero)
        Me.tbPremios.Location = New System.Drawing.Point(4, 22)
        Me.tbPremios.Name = "tbPremios"
        Me.tbPremios.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPremios.Size = New System.Drawing.Size(297, 129)
        Me.tbPremios.TabIndex = 1
        Me.tbPremios.Text = "Premios"
        Me.tbPremios.UseVisualStyleBackColor = True
        '
        'nudPorcentajeLinea
        '
        Me.nudPorcentajeLinea.Location = New System.Drawing.Point(203, 94)
        Me.nudPorcentajeLinea.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudPorcentajeLinea.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPorcentajeLinea.Name = "nudPorcentajeLinea"
        Me.nudPorcentajeLinea.Size = New System.Drawing.Size(36, 20)
        Me.nudPorcentajeLinea.TabIndex = 7
        Me.nudPorcentajeLinea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPorcentajeLinea.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(22, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Porcentaje de premio para la  línea:"
        '
        'txtDineroJugado
        '
        Me.txtDineroJugado.Location = New System.Drawing.Point(177, 56)
        Me.txtDineroJugado.Name = "txtDineroJugado"
        Me.txtDineroJugado.Size = New System.Drawing.Size(42, 20)
        Me.txtDineroJugado.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(22, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Dinero jugado en la partida(€):"
        '
        'cbJugarDinero
        '
        Me.cbJugarDinero.ForeColor = System.Drawing.Color.Green
        Me.cbJugarDinero.Location = New System.Drawing.Point(25, 21)
        Me.cbJugarDinero.Name = "cbJugarDinero"
        Me.cbJugarDinero.Size = New System.Drawing.Size(114, 21)
        Me.cbJugarDinero.TabIndex = 3
        Me.cbJugarDinero.Text = "Jugar con dinero"
        Me.cbJugarDinero.UseVisualStyleBackColor = True
        '
        'tbCartones
        '
        Me.tbCartones.Controls.Add(Me.cbJugarConCartonesPC)
        Me.tbCartones.Controls.Add(Me.cbAvisarPremio)
        Me.tbCartones.Location = New System.Drawing.Point(4, 22)
        Me.tbCartones.Name = "tbCartones"
        Me.tbCartones.Size = New System.Drawing.Size(297, 129)
        Me.tbCartones.TabIndex = 3
        Me.tbCartones.Text = "Cartones"
        Me.tbCartones.UseVisualStyleBackColor = True
        '
        'cbJugarConCartonesPC
        '
        Me.cbJugarConCartonesPC.ForeColor = System.Drawing.Color.Green
        Me.cbJugarConCartonesPC.Location = New System.Drawing.Point(13, 105)
        Me.cbJugarConCartonesPC.Name = "cbJugarConCartonesPC"
        Me.cbJugarConCartonesPC.Size = New System.Drawing.Size(10, 21)
        Me.cbJugarConCartonesPC.TabIndex = 9
        Me.cbJugarConCartonesPC.Text = "Jugar con cartones guardados"
        Me.cbJugarConCartonesPC.UseVisualStyleBackColor = True
        Me.cbJugarConCartonesPC.Visible = False
        '
        'cbAvisarPremio
        '
        Me.cbAvisarPremio.ForeColor = System.Drawing.Color.Green
        Me.cbAvisarPremio.Location = New System.Drawing.Point(16, 22)
        Me.cbAvisarPremio.Name = "cbAvisarPremio"
        Me.cbAvisarPremio.Size = New System.Drawing.Size(263, 62)
        Me.cbAvisarPremio.TabIndex = 3
        Me.cbAvisarPremio.Text = "Avisar y pausar el sorteo si existe algún premio con los cartones jugados. (Han de" & _
            " ser cartones de las series guardadas en Pc_bingo)."
        Me.cbAvisarPremio.UseVisualStyleBackColor = True
        '
        'tbOtros
        '
        Me.tbOtros.Controls.Add(Me.pColor)
        Me.tbOtros.Controls.Add(Me.btnColor)
        Me.tbOtros.Controls.Add(Me.Label5)
        Me.tbOtros.Controls.Add(Me.cbSonido)
        Me.tbOtros.Location = New System.Drawing.Point(4, 22)
        Me.tbOtros.Name = "tbOtros"
        Me.tbOtros.Size = New System.Drawing.Size(297, 129)
        Me.tbOtros.TabIndex = 2
        Me.tbOtros.Text = "Otros"
        Me.tbOtros.UseVisualStyleBackColor = True
        '
        'pColor
        '
        Me.pColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pColor.Location = New System.Drawing.Point(201, 81)
        Me.pColor.Name = "pColor"
        Me.pColor.Size = New System.Drawing.Size(65, 24)
        Me.pColor.TabIndex = 7
        '
        'btnColor
        '
        Me.btnColor.Location = New System.Drawing.Point(41, 81)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(120, 24)
        Me.btnColor.TabIndex = 6
        Me.btnColor.Text = "Establecer color"
        Me.btnColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnColor.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(22, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Color casilla Bingo de los cartones de Pc Bingo."
        '
        'cbSonido
        '
        Me.cbSonido.ForeColor = System.Drawing.Color.Green
        Me.cbSonido.Location = New System.Drawing.Point(25, 17)
        Me.cbSonido.Name = "cbSonido"
        Me.cbSonido.Size = New System.Drawing.Size(114, 21)
        Me.cbSonido.TabIndex = 4
        Me.cbSonido.Text = "Jugar con sonido"
        Me.cbSonido.UseVisualStyleBackColor = True
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.Location = New System.Drawing.Point(159, 173)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(130, 26)
        Me.btnGuardar.TabIndex = 1
        Me.btnGuardar.Text = "Guardar cambios"
        Me.btnGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(58, 173)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(74, 26)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'frmConfiguracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(328, 207)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.tbPestañas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmConfiguracion"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuracion"
        Me.tbPestañas.ResumeLayout(False)
        Me.tbTiempos.ResumeLayout(False)
        Me.tbTiempos.PerformLayout()
        CType(Me.nudTimepoEntreBolas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTiempoAntesSorteo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPremios.ResumeLayout(False)
        Me.tbPremios.PerformLayout()
        CType(Me.nudPorcentajeLinea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCartones.ResumeLayout(False)
        Me.tbOtros.ResumeLayout(False)
        Me.tbOtros.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbPestañas As System.Windows.Forms.TabControl
    Friend WithEvents tbTiempos As System.Windows.Forms.TabPage
    Friend WithEvents nudTiempoAntesSorteo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbPremios As System.Windows.Forms.TabPage
    Friend WithEvents nudTimepoEntreBolas As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents nudPorcentajeLinea As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDineroJugado As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbJugarDinero As System.Windows.Forms.CheckBox
    Friend WithEvents tbOtros As System.Windows.Forms.TabPage
    Friend WithEvents pColor As System.Windows.Forms.Panel
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbSonido As System.Windows.Forms.CheckBox
    Friend WithEvents cdColor As System.Windows.Forms.ColorDialog
    Friend WithEvents tbCartones As System.Windows.Forms.TabPage
    Friend WithEvents cbJugarConCartonesPC As System.Windows.Forms.CheckBox
    Friend WithEvents cbAvisarPremio As System.Windows.Forms.CheckBox

End Class
