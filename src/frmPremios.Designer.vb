<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPremios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPremios))
        Me.lblPremio = New System.Windows.Forms.Label
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.lstPremios = New System.Windows.Forms.ListView
        Me.colVacia = New System.Windows.Forms.ColumnHeader
        Me.colNumero = New System.Windows.Forms.ColumnHeader
        Me.colNombre = New System.Windows.Forms.ColumnHeader
        Me.colCarton = New System.Windows.Forms.ColumnHeader
        Me.colTipoPremio = New System.Windows.Forms.ColumnHeader
        Me.colDinero = New System.Windows.Forms.ColumnHeader
        Me.lblPremioSinCarton = New System.Windows.Forms.Label
        Me.btnVerCarton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblPremio
        '
        Me.lblPremio.BackColor = System.Drawing.Color.Transparent
        Me.lblPremio.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPremio.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPremio.ForeColor = System.Drawing.Color.Red
        Me.lblPremio.Location = New System.Drawing.Point(0, 0)
        Me.lblPremio.Name = "lblPremio"
        Me.lblPremio.Size = New System.Drawing.Size(470, 81)
        Me.lblPremio.TabIndex = 1
        Me.lblPremio.Text = "¡¡Enhorabuena!!"
        Me.lblPremio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(86, 295)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(135, 27)
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.Text = "Continuar partida"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'lstPremios
        '
        Me.lstPremios.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstPremios.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colVacia, Me.colNumero, Me.colNombre, Me.colCarton, Me.colTipoPremio, Me.colDinero})
        Me.lstPremios.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPremios.FullRowSelect = True
        Me.lstPremios.Location = New System.Drawing.Point(12, 93)
        Me.lstPremios.Name = "lstPremios"
        Me.lstPremios.Size = New System.Drawing.Size(446, 196)
        Me.lstPremios.TabIndex = 11
        Me.lstPremios.UseCompatibleStateImageBehavior = False
        Me.lstPremios.View = System.Windows.Forms.View.Details
        '
        'colVacia
        '
        Me.colVacia.Text = ""
        Me.colVacia.Width = 0
        '
        'colNumero
        '
        Me.colNumero.Text = "Nº"
        Me.colNumero.Width = 29
        '
        'colNombre
        '
        Me.colNombre.Text = "Nombre de la serie"
        Me.colNombre.Width = 161
        '
        'colCarton
        '
        Me.colCarton.Text = "Nº cartón"
        Me.colCarton.Width = 74
        '
        'colTipoPremio
        '
        Me.colTipoPremio.Text = "Tipo premio"
        Me.colTipoPremio.Width = 87
        '
        'colDinero
        '
        Me.colDinero.Text = "Dinero"
        Me.colDinero.Width = 83
        '
        'lblPremioSinCarton
        '
        Me.lblPremioSinCarton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPremioSinCarton.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPremioSinCarton.ForeColor = System.Drawing.Color.Green
        Me.lblPremioSinCarton.Location = New System.Drawing.Point(12, 93)
        Me.lblPremioSinCarton.Name = "lblPremioSinCarton"
        Me.lblPremioSinCarton.Size = New System.Drawing.Size(446, 196)
        Me.lblPremioSinCarton.TabIndex = 12
        Me.lblPremioSinCarton.Text = "Al ganador de la línea le corresponden"
        Me.lblPremioSinCarton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPremioSinCarton.Visible = False
        '
        'btnVerCarton
        '
        Me.btnVerCarton.Enabled = False
        Me.btnVerCarton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerCarton.Image = CType(resources.GetObject("btnVerCarton.Image"), System.Drawing.Image)
        Me.btnVerCarton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVerCarton.Location = New System.Drawing.Point(255, 295)
        Me.btnVerCarton.Name = "btnVerCarton"
        Me.btnVerCarton.Size = New System.Drawing.Size(107, 27)
        Me.btnVerCarton.TabIndex = 13
        Me.btnVerCarton.Text = "Ver el cartón"
        Me.btnVerCarton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVerCarton.UseVisualStyleBackColor = True
        '
        'frmPremios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(470, 331)
        Me.Controls.Add(Me.btnVerCarton)
        Me.Controls.Add(Me.lblPremioSinCarton)
        Me.Controls.Add(Me.lstPremios)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblPremio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmPremios"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Premios conseguidos"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPremio As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents lstPremios As System.Windows.Forms.ListView
    Friend WithEvents colVacia As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNumero As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNombre As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCarton As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTipoPremio As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDinero As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPremioSinCarton As System.Windows.Forms.Label
    Friend WithEvents btnVerCarton As System.Windows.Forms.Button
End Class
