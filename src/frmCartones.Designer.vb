Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCartones))
        Me.pCarton1 = New System.Windows.Forms.Panel
        Me.txtC1N27 = New System.Windows.Forms.TextBox
        Me.txtC1N24 = New System.Windows.Forms.TextBox
        Me.txtC1N21 = New System.Windows.Forms.TextBox
        Me.txtC1N18 = New System.Windows.Forms.TextBox
        Me.txtC1N15 = New System.Windows.Forms.TextBox
        Me.txtC1N12 = New System.Windows.Forms.TextBox
        Me.txtC1N09 = New System.Windows.Forms.TextBox
        Me.txtC1N06 = New System.Windows.Forms.TextBox
        Me.txtC1N03 = New System.Windows.Forms.TextBox
        Me.txtC1N26 = New System.Windows.Forms.TextBox
        Me.txtC1N23 = New System.Windows.Forms.TextBox
        Me.txtC1N20 = New System.Windows.Forms.TextBox
        Me.txtC1N17 = New System.Windows.Forms.TextBox
        Me.txtC1N14 = New System.Windows.Forms.TextBox
        Me.txtC1N11 = New System.Windows.Forms.TextBox
        Me.txtC1N08 = New System.Windows.Forms.TextBox
        Me.txtC1N05 = New System.Windows.Forms.TextBox
        Me.txtC1N02 = New System.Windows.Forms.TextBox
        Me.txtC1N25 = New System.Windows.Forms.TextBox
        Me.txtC1N22 = New System.Windows.Forms.TextBox
        Me.txtC1N19 = New System.Windows.Forms.TextBox
        Me.txtC1N16 = New System.Windows.Forms.TextBox
        Me.txtC1N13 = New System.Windows.Forms.TextBox
        Me.txtC1N10 = New System.Windows.Forms.TextBox
        Me.txtC1N07 = New System.Windows.Forms.TextBox
        Me.txtC1N04 = New System.Windows.Forms.TextBox
        Me.txtC1N01 = New System.Windows.Forms.TextBox
        Me.pSombraCarton1 = New System.Windows.Forms.Panel
        Me.pCarton2 = New System.Windows.Forms.Panel
        Me.txtC2N27 = New System.Windows.Forms.TextBox
        Me.txtC2N24 = New System.Windows.Forms.TextBox
        Me.txtC2N21 = New System.Windows.Forms.TextBox
        Me.txtC2N18 = New System.Windows.Forms.TextBox
        Me.txtC2N15 = New System.Windows.Forms.TextBox
        Me.txtC2N12 = New System.Windows.Forms.TextBox
        Me.txtC2N09 = New System.Windows.Forms.TextBox
        Me.txtC2N06 = New System.Windows.Forms.TextBox
        Me.txtC2N03 = New System.Windows.Forms.TextBox
        Me.txtC2N26 = New System.Windows.Forms.TextBox
        Me.txtC2N23 = New System.Windows.Forms.TextBox
        Me.txtC2N20 = New System.Windows.Forms.TextBox
        Me.txtC2N17 = New System.Windows.Forms.TextBox
        Me.txtC2N14 = New System.Windows.Forms.TextBox
        Me.txtC2N11 = New System.Windows.Forms.TextBox
        Me.txtC2N08 = New System.Windows.Forms.TextBox
        Me.txtC2N05 = New System.Windows.Forms.TextBox
        Me.txtC2N02 = New System.Windows.Forms.TextBox
        Me.txtC2N25 = New System.Windows.Forms.TextBox
        Me.txtC2N22 = New System.Windows.Forms.TextBox
        Me.txtC2N19 = New System.Windows.Forms.TextBox
        Me.txtC2N16 = New System.Windows.Forms.TextBox
        Me.txtC2N13 = New System.Windows.Forms.TextBox
        Me.txtC2N10 = New System.Windows.Forms.TextBox
        Me.txtC2N07 = New System.Windows.Forms.TextBox
        Me.txtC2N04 = New System.Windows.Forms.TextBox
        Me.txtC2N01 = New System.Windows.Forms.TextBox
        Me.pSombraCarton2 = New System.Windows.Forms.Panel
        Me.pPanelCartones = New System.Windows.Forms.Panel
        Me.lblCarton6 = New System.Windows.Forms.Label
        Me.lblCarton5 = New System.Windows.Forms.Label
        Me.lblCarton4 = New System.Windows.Forms.Label
        Me.lblCarton3 = New System.Windows.Forms.Label
        Me.lblCarton2 = New System.Windows.Forms.Label
        Me.lblCarton1 = New System.Windows.Forms.Label
        Me.pCarton5 = New System.Windows.Forms.Panel
        Me.txtC5N27 = New System.Windows.Forms.TextBox
        Me.txtC5N24 = New System.Windows.Forms.TextBox
        Me.txtC5N21 = New System.Windows.Forms.TextBox
        Me.txtC5N18 = New System.Windows.Forms.TextBox
        Me.txtC5N15 = New System.Windows.Forms.TextBox
        Me.txtC5N12 = New System.Windows.Forms.TextBox
        Me.txtC5N09 = New System.Windows.Forms.TextBox
        Me.txtC5N06 = New System.Windows.Forms.TextBox
        Me.txtC5N03 = New System.Windows.Forms.TextBox
        Me.txtC5N26 = New System.Windows.Forms.TextBox
        Me.txtC5N23 = New System.Windows.Forms.TextBox
        Me.txtC5N20 = New System.Windows.Forms.TextBox
        Me.txtC5N17 = New System.Windows.Forms.TextBox
        Me.txtC5N14 = New System.Windows.Forms.TextBox
        Me.txtC5N11 = New System.Windows.Forms.TextBox
        Me.txtC5N08 = New System.Windows.Forms.TextBox
        Me.txtC5N05 = New System.Windows.Forms.TextBox
        Me.txtC5N02 = New System.Windows.Forms.TextBox
        Me.txtC5N25 = New System.Windows.Forms.TextBox
        Me.txtC5N22 = New System.Windows.Forms.TextBox
        Me.txtC5N19 = New System.Windows.Forms.TextBox
        Me.txtC5N16 = New System.Windows.Forms.TextBox
        Me.txtC5N13 = New System.Windows.Forms.TextBox
        Me.txtC5N10 = New System.Windows.Forms.TextBox
        Me.txtC5N07 = New System.Windows.Forms.TextBox
        Me.txtC5N04 = New System.Windows.Forms.TextBox
        Me.txtC5N01 = New System.Windows.Forms.TextBox
        Me.pCarton6 = New System.Windows.Forms.Panel
        Me.txtC6N27 = New System.Windows.Forms.TextBox
        Me.txtC6N24 = New System.Windows.Forms.TextBox
        Me.txtC6N21 = New System.Windows.Forms.TextBox
        Me.txtC6N18 = New System.Windows.Forms.TextBox
        Me.txtC6N15 = New System.Windows.Forms.TextBox
        Me.txtC6N12 = New System.Windows.Forms.TextBox
        Me.txtC6N09 = New System.Windows.Forms.TextBox
        Me.txtC6N06 = New System.Windows.Forms.TextBox
        Me.txtC6N03 = New System.Windows.Forms.TextBox
        Me.txtC6N26 = New System.Windows.Forms.TextBox
        Me.txtC6N23 = New System.Windows.Forms.TextBox
        Me.txtC6N20 = New System.Windows.Forms.TextBox
        Me.txtC6N17 = New System.Windows.Forms.TextBox
        Me.txtC6N14 = New System.Windows.Forms.TextBox
        Me.txtC6N11 = New System.Windows.Forms.TextBox
        Me.txtC6N08 = New System.Windows.Forms.TextBox
        Me.txtC6N05 = New System.Windows.Forms.TextBox
        Me.txtC6N02 = New System.Windows.Forms.TextBox
        Me.txtC6N25 = New System.Windows.Forms.TextBox
        Me.txtC6N22 = New System.Windows.Forms.TextBox
        Me.txtC6N19 = New System.Windows.Forms.TextBox
        Me.txtC6N16 = New System.Windows.Forms.TextBox
        Me.txtC6N13 = New System.Windows.Forms.TextBox
        Me.txtC6N10 = New System.Windows.Forms.TextBox
        Me.txtC6N07 = New System.Windows.Forms.TextBox
        Me.txtC6N04 = New System.Windows.Forms.TextBox
        Me.txtC6N01 = New System.Windows.Forms.TextBox
        Me.pSombraCarton5 = New System.Windows.Forms.Panel
        Me.pSombraCarton6 = New System.Windows.Forms.Panel
        Me.pCarton3 = New System.Windows.Forms.Panel
        Me.txtC3N27 = New System.Windows.Forms.TextBox
        Me.txtC3N24 = New System.Windows.Forms.TextBox
        Me.txtC3N21 = New System.Windows.Forms.TextBox
        Me.txtC3N18 = New System.Windows.Forms.TextBox
        Me.txtC3N15 = New System.Windows.Forms.TextBox
        Me.txtC3N12 = New System.Windows.Forms.TextBox
        Me.txtC3N09 = New System.Windows.Forms.TextBox
        Me.txtC3N06 = New System.Windows.Forms.TextBox
        Me.txtC3N03 = New System.Windows.Forms.TextBox
        Me.txtC3N26 = New System.Windows.Forms.TextBox
        Me.txtC3N23 = New System.Windows.Forms.TextBox
        Me.txtC3N20 = New System.Windows.Forms.TextBox
        Me.txtC3N17 = New System.Windows.Forms.TextBox
        Me.txtC3N14 = New System.Windows.Forms.TextBox
        Me.txtC3N11 = New System.Windows.Forms.TextBox
        Me.txtC3N08 = New System.Windows.Forms.TextBox
        Me.txtC3N05 = New System.Windows.Forms.TextBox
        Me.txtC3N02 = New System.Windows.Forms.TextBox
        Me.txtC3N25 = New System.Windows.Forms.TextBox
        Me.txtC3N22 = New System.Windows.Forms.TextBox
        Me.txtC3N19 = New System.Windows.Forms.TextBox
        Me.txtC3N16 = New System.Windows.Forms.TextBox
        Me.txtC3N13 = New System.Windows.Forms.TextBox
        Me.txtC3N10 = New System.Windows.Forms.TextBox
        Me.txtC3N07 = New System.Windows.Forms.TextBox
        Me.txtC3N04 = New System.Windows.Forms.TextBox
        Me.txtC3N01 = New System.Windows.Forms.TextBox
        Me.pCarton4 = New System.Windows.Forms.Panel
        Me.txtC4N27 = New System.Windows.Forms.TextBox
        Me.txtC4N24 = New System.Windows.Forms.TextBox
        Me.txtC4N21 = New System.Windows.Forms.TextBox
        Me.txtC4N18 = New System.Windows.Forms.TextBox
        Me.txtC4N15 = New System.Windows.Forms.TextBox
        Me.txtC4N12 = New System.Windows.Forms.TextBox
        Me.txtC4N09 = New System.Windows.Forms.TextBox
        Me.txtC4N06 = New System.Windows.Forms.TextBox
        Me.txtC4N03 = New System.Windows.Forms.TextBox
        Me.txtC4N26 = New System.Windows.Forms.TextBox
        Me.txtC4N23 = New System.Windows.Forms.TextBox
        Me.txtC4N20 = New System.Windows.Forms.TextBox
        Me.txtC4N17 = New System.Windows.Forms.TextBox
        Me.txtC4N14 = New System.Windows.Forms.TextBox
        Me.txtC4N11 = New System.Windows.Forms.TextBox
        Me.txtC4N08 = New System.Windows.Forms.TextBox
        Me.txtC4N05 = New System.Windows.Forms.TextBox
        Me.txtC4N02 = New System.Windows.Forms.TextBox
        Me.txtC4N25 = New System.Windows.Forms.TextBox
        Me.txtC4N22 = New System.Windows.Forms.TextBox
        Me.txtC4N19 = New System.Windows.Forms.TextBox
        Me.txtC4N16 = New System.Windows.Forms.TextBox
        Me.txtC4N13 = New System.Windows.Forms.TextBox
        Me.txtC4N10 = New System.Windows.Forms.TextBox
        Me.txtC4N07 = New System.Windows.Forms.TextBox
        Me.txtC4N04 = New System.Windows.Forms.TextBox
        Me.txtC4N01 = New System.Windows.Forms.TextBox
        Me.pSombraCarton3 = New System.Windows.Forms.Panel
        Me.pSombraCarton4 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbNuevaSerie = New System.Windows.Forms.ToolStripButton
        Me.tsbAbrirSerie = New System.Windows.Forms.ToolStripButton
        Me.tsbModificar = New System.Windows.Forms.ToolStripButton
        Me.tsbEliminar = New System.Windows.Forms.ToolStripButton
        Me.tsbGenerador = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbIntroducirNumero = New System.Windows.Forms.ToolStripButton
        Me.tsbIntroducirSimbolo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAtras = New System.Windows.Forms.ToolStripButton
        Me.tsbsiguiente = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.tsbAyuda = New System.Windows.Forms.ToolStripButton
        Me.lblnombreSerie = New System.Windows.Forms.Label
        Me.cbseries = New System.Windows.Forms.ComboBox
        Me.lblInformacion = New System.Windows.Forms.Label
        Me.pCarton1.SuspendLayout()
        Me.pCarton2.SuspendLayout()
        Me.pPanelCartones.SuspendLayout()
        Me.pCarton5.SuspendLayout()
        Me.pCarton6.SuspendLayout()
        Me.pCarton3.SuspendLayout()
        Me.pCarton4.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pCarton1
        '
        Me.pCarton1.Controls.Add(Me.txtC1N27)
        Me.pCarton1.Controls.Add(Me.txtC1N24)
        Me.pCarton1.Controls.Add(Me.txtC1N21)
        Me.pCarton1.Controls.Add(Me.txtC1N18)
        Me.pCarton1.Controls.Add(Me.txtC1N15)
        Me.pCarton1.Controls.Add(Me.txtC1N12)
        Me.pCarton1.Controls.Add(Me.txtC1N09)
        Me.pCarton1.Controls.Add(Me.txtC1N06)
        Me.pCarton1.Controls.Add(Me.txtC1N03)
        Me.pCarton1.Controls.Add(Me.txtC1N26)
        Me.pCarton1.Controls.Add(Me.txtC1N23)
        Me.pCarton1.Controls.Add(Me.txtC1N20)
        Me.pCarton1.Controls.Add(Me.txtC1N17)
        Me.pCarton1.Controls.Add(Me.txtC1N14)
        Me.pCarton1.Controls.Add(Me.txtC1N11)
        Me.pCarton1.Controls.Add(Me.txtC1N08)
        Me.pCarton1.Controls.Add(Me.txtC1N05)
        Me.pCarton1.Controls.Add(Me.txtC1N02)
        Me.pCarton1.Controls.Add(Me.txtC1N25)
        Me.pCarton1.Controls.Add(Me.txtC1N22)
        Me.pCarton1.Controls.Add(Me.txtC1N19)
        Me.pCarton1.Controls.Add(Me.txtC1N16)
        Me.pCarton1.Controls.Add(Me.txtC1N13)
        Me.pCarton1.Controls.Add(Me.txtC1N10)
        Me.pCarton1.Controls.Add(Me.txtC1N07)
        Me.pCarton1.Controls.Add(Me.txtC1N04)
        Me.pCarton1.Controls.Add(Me.txtC1N01)
        Me.pCarton1.Location = New System.Drawing.Point(12, 35)
        Me.pCarton1.Name = "pCarton1"
        Me.pCarton1.Size = New System.Drawing.Size(469, 147)
        Me.pCarton1.TabIndex = 0
        '
        'txtC1N27
        '
        Me.txtC1N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC1N27.MaxLength = 2
        Me.txtC1N27.Multiline = True
        Me.txtC1N27.Name = "txtC1N27"
        Me.txtC1N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N27.TabIndex = 26
        Me.txtC1N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N24
        '
        Me.txtC1N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC1N24.MaxLength = 2
        Me.txtC1N24.Multiline = True
        Me.txtC1N24.Name = "txtC1N24"
        Me.txtC1N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N24.TabIndex = 25
        Me.txtC1N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N21
        '
        Me.txtC1N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC1N21.MaxLength = 2
        Me.txtC1N21.Multiline = True
        Me.txtC1N21.Name = "txtC1N21"
        Me.txtC1N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N21.TabIndex = 24
        Me.txtC1N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N18
        '
        Me.txtC1N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC1N18.MaxLength = 2
        Me.txtC1N18.Multiline = True
        Me.txtC1N18.Name = "txtC1N18"
        Me.txtC1N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N18.TabIndex = 23
        Me.txtC1N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N15
        '
        Me.txtC1N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC1N15.MaxLength = 2
        Me.txtC1N15.Multiline = True
        Me.txtC1N15.Name = "txtC1N15"
        Me.txtC1N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N15.TabIndex = 22
        Me.txtC1N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N12
        '
        Me.txtC1N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC1N12.MaxLength = 2
        Me.txtC1N12.Multiline = True
        Me.txtC1N12.Name = "txtC1N12"
        Me.txtC1N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N12.TabIndex = 21
        Me.txtC1N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N09
        '
        Me.txtC1N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC1N09.MaxLength = 2
        Me.txtC1N09.Multiline = True
        Me.txtC1N09.Name = "txtC1N09"
        Me.txtC1N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N09.TabIndex = 20
        Me.txtC1N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N06
        '
        Me.txtC1N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC1N06.MaxLength = 2
        Me.txtC1N06.Multiline = True
        Me.txtC1N06.Name = "txtC1N06"
        Me.txtC1N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N06.TabIndex = 19
        Me.txtC1N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N03
        '
        Me.txtC1N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC1N03.MaxLength = 2
        Me.txtC1N03.Multiline = True
        Me.txtC1N03.Name = "txtC1N03"
        Me.txtC1N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N03.TabIndex = 18
        Me.txtC1N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N26
        '
        Me.txtC1N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC1N26.MaxLength = 2
        Me.txtC1N26.Multiline = True
        Me.txtC1N26.Name = "txtC1N26"
        Me.txtC1N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N26.TabIndex = 17
        Me.txtC1N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N23
        '
        Me.txtC1N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC1N23.MaxLength = 2
        Me.txtC1N23.Multiline = True
        Me.txtC1N23.Name = "txtC1N23"
        Me.txtC1N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N23.TabIndex = 16
        Me.txtC1N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N20
        '
        Me.txtC1N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC1N20.MaxLength = 2
        Me.txtC1N20.Multiline = True
        Me.txtC1N20.Name = "txtC1N20"
        Me.txtC1N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N20.TabIndex = 15
        Me.txtC1N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N17
        '
        Me.txtC1N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC1N17.MaxLength = 2
        Me.txtC1N17.Multiline = True
        Me.txtC1N17.Name = "txtC1N17"
        Me.txtC1N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N17.TabIndex = 14
        Me.txtC1N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N14
        '
        Me.txtC1N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC1N14.MaxLength = 2
        Me.txtC1N14.Multiline = True
        Me.txtC1N14.Name = "txtC1N14"
        Me.txtC1N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N14.TabIndex = 13
        Me.txtC1N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N11
        '
        Me.txtC1N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC1N11.MaxLength = 2
        Me.txtC1N11.Multiline = True
        Me.txtC1N11.Name = "txtC1N11"
        Me.txtC1N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N11.TabIndex = 12
        Me.txtC1N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N08
        '
        Me.txtC1N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC1N08.MaxLength = 2
        Me.txtC1N08.Multiline = True
        Me.txtC1N08.Name = "txtC1N08"
        Me.txtC1N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N08.TabIndex = 11
        Me.txtC1N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N05
        '
        Me.txtC1N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC1N05.MaxLength = 2
        Me.txtC1N05.Multiline = True
        Me.txtC1N05.Name = "txtC1N05"
        Me.txtC1N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N05.TabIndex = 10
        Me.txtC1N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N02
        '
        Me.txtC1N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC1N02.MaxLength = 2
        Me.txtC1N02.Multiline = True
        Me.txtC1N02.Name = "txtC1N02"
        Me.txtC1N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N02.TabIndex = 9
        Me.txtC1N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N25
        '
        Me.txtC1N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC1N25.MaxLength = 2
        Me.txtC1N25.Multiline = True
        Me.txtC1N25.Name = "txtC1N25"
        Me.txtC1N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N25.TabIndex = 8
        Me.txtC1N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N22
        '
        Me.txtC1N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC1N22.MaxLength = 2
        Me.txtC1N22.Multiline = True
        Me.txtC1N22.Name = "txtC1N22"
        Me.txtC1N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N22.TabIndex = 7
        Me.txtC1N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N19
        '
        Me.txtC1N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC1N19.MaxLength = 2
        Me.txtC1N19.Multiline = True
        Me.txtC1N19.Name = "txtC1N19"
        Me.txtC1N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N19.TabIndex = 6
        Me.txtC1N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N16
        '
        Me.txtC1N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC1N16.MaxLength = 2
        Me.txtC1N16.Multiline = True
        Me.txtC1N16.Name = "txtC1N16"
        Me.txtC1N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N16.TabIndex = 5
        Me.txtC1N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N13
        '
        Me.txtC1N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC1N13.MaxLength = 2
        Me.txtC1N13.Multiline = True
        Me.txtC1N13.Name = "txtC1N13"
        Me.txtC1N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N13.TabIndex = 4
        Me.txtC1N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N10
        '
        Me.txtC1N10.BackColor = System.Drawing.Color.White
        Me.txtC1N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N10.ForeColor = System.Drawing.Color.Black
        Me.txtC1N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC1N10.MaxLength = 2
        Me.txtC1N10.Multiline = True
        Me.txtC1N10.Name = "txtC1N10"
        Me.txtC1N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N10.TabIndex = 3
        Me.txtC1N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N07
        '
        Me.txtC1N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC1N07.MaxLength = 2
        Me.txtC1N07.Multiline = True
        Me.txtC1N07.Name = "txtC1N07"
        Me.txtC1N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N07.TabIndex = 2
        Me.txtC1N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N04
        '
        Me.txtC1N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC1N04.MaxLength = 2
        Me.txtC1N04.Multiline = True
        Me.txtC1N04.Name = "txtC1N04"
        Me.txtC1N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N04.TabIndex = 1
        Me.txtC1N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N01
        '
        Me.txtC1N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC1N01.MaxLength = 2
        Me.txtC1N01.Multiline = True
        Me.txtC1N01.Name = "txtC1N01"
        Me.txtC1N01.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N01.TabIndex = 1
        Me.txtC1N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pSombraCarton1
        '
        Me.pSombraCarton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton1.Location = New System.Drawing.Point(20, 30)
        Me.pSombraCarton1.Name = "pSombraCarton1"
        Me.pSombraCarton1.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton1.TabIndex = 1
        '
        'pCarton2
        '
        Me.pCarton2.Controls.Add(Me.txtC2N27)
        Me.pCarton2.Controls.Add(Me.txtC2N24)
        Me.pCarton2.Controls.Add(Me.txtC2N21)
        Me.pCarton2.Controls.Add(Me.txtC2N18)
        Me.pCarton2.Controls.Add(Me.txtC2N15)
        Me.pCarton2.Controls.Add(Me.txtC2N12)
        Me.pCarton2.Controls.Add(Me.txtC2N09)
        Me.pCarton2.Controls.Add(Me.txtC2N06)
        Me.pCarton2.Controls.Add(Me.txtC2N03)
        Me.pCarton2.Controls.Add(Me.txtC2N26)
        Me.pCarton2.Controls.Add(Me.txtC2N23)
        Me.pCarton2.Controls.Add(Me.txtC2N20)
        Me.pCarton2.Controls.Add(Me.txtC2N17)
        Me.pCarton2.Controls.Add(Me.txtC2N14)
        Me.pCarton2.Controls.Add(Me.txtC2N11)
        Me.pCarton2.Controls.Add(Me.txtC2N08)
        Me.pCarton2.Controls.Add(Me.txtC2N05)
        Me.pCarton2.Controls.Add(Me.txtC2N02)
        Me.pCarton2.Controls.Add(Me.txtC2N25)
        Me.pCarton2.Controls.Add(Me.txtC2N22)
        Me.pCarton2.Controls.Add(Me.txtC2N19)
        Me.pCarton2.Controls.Add(Me.txtC2N16)
        Me.pCarton2.Controls.Add(Me.txtC2N13)
        Me.pCarton2.Controls.Add(Me.txtC2N10)
        Me.pCarton2.Controls.Add(Me.txtC2N07)
        Me.pCarton2.Controls.Add(Me.txtC2N04)
        Me.pCarton2.Controls.Add(Me.txtC2N01)
        Me.pCarton2.Location = New System.Drawing.Point(511, 34)
        Me.pCarton2.Name = "pCarton2"
        Me.pCarton2.Size = New System.Drawing.Size(469, 147)
        Me.pCarton2.TabIndex = 2
        '
        'txtC2N27
        '
        Me.txtC2N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC2N27.MaxLength = 2
        Me.txtC2N27.Multiline = True
        Me.txtC2N27.Name = "txtC2N27"
        Me.txtC2N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N27.TabIndex = 26
        Me.txtC2N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N24
        '
        Me.txtC2N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC2N24.MaxLength = 2
        Me.txtC2N24.Multiline = True
        Me.txtC2N24.Name = "txtC2N24"
        Me.txtC2N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N24.TabIndex = 25
        Me.txtC2N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N21
        '
        Me.txtC2N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC2N21.MaxLength = 2
        Me.txtC2N21.Multiline = True
        Me.txtC2N21.Name = "txtC2N21"
        Me.txtC2N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N21.TabIndex = 24
        Me.txtC2N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N18
        '
        Me.txtC2N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC2N18.MaxLength = 2
        Me.txtC2N18.Multiline = True
        Me.txtC2N18.Name = "txtC2N18"
        Me.txtC2N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N18.TabIndex = 23
        Me.txtC2N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N15
        '
        Me.txtC2N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC2N15.MaxLength = 2
        Me.txtC2N15.Multiline = True
        Me.txtC2N15.Name = "txtC2N15"
        Me.txtC2N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N15.TabIndex = 22
        Me.txtC2N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N12
        '
        Me.txtC2N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC2N12.MaxLength = 2
        Me.txtC2N12.Multiline = True
        Me.txtC2N12.Name = "txtC2N12"
        Me.txtC2N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N12.TabIndex = 21
        Me.txtC2N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N09
        '
        Me.txtC2N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC2N09.MaxLength = 2
        Me.txtC2N09.Multiline = True
        Me.txtC2N09.Name = "txtC2N09"
        Me.txtC2N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N09.TabIndex = 20
        Me.txtC2N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N06
        '
        Me.txtC2N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC2N06.MaxLength = 2
        Me.txtC2N06.Multiline = True
        Me.txtC2N06.Name = "txtC2N06"
        Me.txtC2N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N06.TabIndex = 19
        Me.txtC2N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N03
        '
        Me.txtC2N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC2N03.MaxLength = 2
        Me.txtC2N03.Multiline = True
        Me.txtC2N03.Name = "txtC2N03"
        Me.txtC2N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N03.TabIndex = 18
        Me.txtC2N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N26
        '
        Me.txtC2N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC2N26.MaxLength = 2
        Me.txtC2N26.Multiline = True
        Me.txtC2N26.Name = "txtC2N26"
        Me.txtC2N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N26.TabIndex = 17
        Me.txtC2N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N23
        '
        Me.txtC2N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC2N23.MaxLength = 2
        Me.txtC2N23.Multiline = True
        Me.txtC2N23.Name = "txtC2N23"
        Me.txtC2N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N23.TabIndex = 16
        Me.txtC2N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N20
        '
        Me.txtC2N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC2N20.MaxLength = 2
        Me.txtC2N20.Multiline = True
        Me.txtC2N20.Name = "txtC2N20"
        Me.txtC2N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N20.TabIndex = 15
        Me.txtC2N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N17
        '
        Me.txtC2N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC2N17.MaxLength = 2
        Me.txtC2N17.Multiline = True
        Me.txtC2N17.Name = "txtC2N17"
        Me.txtC2N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N17.TabIndex = 14
        Me.txtC2N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N14
        '
        Me.txtC2N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC2N14.MaxLength = 2
        Me.txtC2N14.Multiline = True
        Me.txtC2N14.Name = "txtC2N14"
        Me.txtC2N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N14.TabIndex = 13
        Me.txtC2N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N11
        '
        Me.txtC2N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC2N11.MaxLength = 2
        Me.txtC2N11.Multiline = True
        Me.txtC2N11.Name = "txtC2N11"
        Me.txtC2N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N11.TabIndex = 12
        Me.txtC2N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N08
        '
        Me.txtC2N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC2N08.MaxLength = 2
        Me.txtC2N08.Multiline = True
        Me.txtC2N08.Name = "txtC2N08"
        Me.txtC2N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N08.TabIndex = 11
        Me.txtC2N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N05
        '
        Me.txtC2N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC2N05.MaxLength = 2
        Me.txtC2N05.Multiline = True
        Me.txtC2N05.Name = "txtC2N05"
        Me.txtC2N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N05.TabIndex = 10
        Me.txtC2N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N02
        '
        Me.txtC2N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC2N02.MaxLength = 2
        Me.txtC2N02.Multiline = True
        Me.txtC2N02.Name = "txtC2N02"
        Me.txtC2N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N02.TabIndex = 9
        Me.txtC2N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N25
        '
        Me.txtC2N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC2N25.MaxLength = 2
        Me.txtC2N25.Multiline = True
        Me.txtC2N25.Name = "txtC2N25"
        Me.txtC2N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N25.TabIndex = 8
        Me.txtC2N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N22
        '
        Me.txtC2N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC2N22.MaxLength = 2
        Me.txtC2N22.Multiline = True
        Me.txtC2N22.Name = "txtC2N22"
        Me.txtC2N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N22.TabIndex = 7
        Me.txtC2N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N19
        '
        Me.txtC2N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC2N19.MaxLength = 2
        Me.txtC2N19.Multiline = True
        Me.txtC2N19.Name = "txtC2N19"
        Me.txtC2N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N19.TabIndex = 6
        Me.txtC2N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N16
        '
        Me.txtC2N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC2N16.MaxLength = 2
        Me.txtC2N16.Multiline = True
        Me.txtC2N16.Name = "txtC2N16"
        Me.txtC2N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N16.TabIndex = 5
        Me.txtC2N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N13
        '
        Me.txtC2N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC2N13.MaxLength = 2
        Me.txtC2N13.Multiline = True
        Me.txtC2N13.Name = "txtC2N13"
        Me.txtC2N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N13.TabIndex = 4
        Me.txtC2N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N10
        '
        Me.txtC2N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC2N10.MaxLength = 2
        Me.txtC2N10.Multiline = True
        Me.txtC2N10.Name = "txtC2N10"
        Me.txtC2N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N10.TabIndex = 3
        Me.txtC2N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N07
        '
        Me.txtC2N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC2N07.MaxLength = 2
        Me.txtC2N07.Multiline = True
        Me.txtC2N07.Name = "txtC2N07"
        Me.txtC2N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N07.TabIndex = 2
        Me.txtC2N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N04
        '
        Me.txtC2N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC2N04.MaxLength = 2
        Me.txtC2N04.Multiline = True
        Me.txtC2N04.Name = "txtC2N04"
        Me.txtC2N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC2N04.TabIndex = 1
        Me.txtC2N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2N01
        '
        Me.txtC2N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC2N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC2N01.MaxLength = 2
        Me.txtC2N01.Multiline = True
        Me.txtC2N01.Name = "txtC2N01"
        Me.txtC2N01.Size = New System.Drawing.Size(53, 50)
        Me.txtC2N01.TabIndex = 0
        Me.txtC2N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pSombraCarton2
        '
        Me.pSombraCarton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton2.Location = New System.Drawing.Point(519, 29)
        Me.pSombraCarton2.Name = "pSombraCarton2"
        Me.pSombraCarton2.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton2.TabIndex = 3
        '
        'pPanelCartones
        '
        Me.pPanelCartones.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pPanelCartones.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pPanelCartones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pPanelCartones.Controls.Add(Me.lblCarton6)
        Me.pPanelCartones.Controls.Add(Me.lblCarton5)
        Me.pPanelCartones.Controls.Add(Me.lblCarton4)
        Me.pPanelCartones.Controls.Add(Me.lblCarton3)
        Me.pPanelCartones.Controls.Add(Me.lblCarton2)
        Me.pPanelCartones.Controls.Add(Me.lblCarton1)
        Me.pPanelCartones.Controls.Add(Me.pCarton5)
        Me.pPanelCartones.Controls.Add(Me.pCarton6)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton5)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton6)
        Me.pPanelCartones.Controls.Add(Me.pCarton3)
        Me.pPanelCartones.Controls.Add(Me.pCarton1)
        Me.pPanelCartones.Controls.Add(Me.pCarton4)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton3)
        Me.pPanelCartones.Controls.Add(Me.pCarton2)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton4)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton1)
        Me.pPanelCartones.Controls.Add(Me.pSombraCarton2)
        Me.pPanelCartones.Location = New System.Drawing.Point(15, 133)
        Me.pPanelCartones.Name = "pPanelCartones"
        Me.pPanelCartones.Size = New System.Drawing.Size(1002, 573)
        Me.pPanelCartones.TabIndex = 4
        '
        'lblCarton6
        '
        Me.lblCarton6.AutoSize = True
        Me.lblCarton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton6.ForeColor = System.Drawing.Color.Red
        Me.lblCarton6.Location = New System.Drawing.Point(516, 389)
        Me.lblCarton6.Name = "lblCarton6"
        Me.lblCarton6.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton6.TabIndex = 39
        Me.lblCarton6.Text = "Cartón número:"
        '
        'lblCarton5
        '
        Me.lblCarton5.AutoSize = True
        Me.lblCarton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton5.ForeColor = System.Drawing.Color.Red
        Me.lblCarton5.Location = New System.Drawing.Point(17, 390)
        Me.lblCarton5.Name = "lblCarton5"
        Me.lblCarton5.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton5.TabIndex = 38
        Me.lblCarton5.Text = "Cartón número:"
        '
        'lblCarton4
        '
        Me.lblCarton4.AutoSize = True
        Me.lblCarton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton4.ForeColor = System.Drawing.Color.Red
        Me.lblCarton4.Location = New System.Drawing.Point(516, 196)
        Me.lblCarton4.Name = "lblCarton4"
        Me.lblCarton4.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton4.TabIndex = 37
        Me.lblCarton4.Text = "Cartón número:"
        '
        'lblCarton3
        '
        Me.lblCarton3.AutoSize = True
        Me.lblCarton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton3.ForeColor = System.Drawing.Color.Red
        Me.lblCarton3.Location = New System.Drawing.Point(17, 196)
        Me.lblCarton3.Name = "lblCarton3"
        Me.lblCarton3.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton3.TabIndex = 36
        Me.lblCarton3.Text = "Cartón número:"
        '
        'lblCarton2
        '
        Me.lblCarton2.AutoSize = True
        Me.lblCarton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton2.ForeColor = System.Drawing.Color.Red
        Me.lblCarton2.Location = New System.Drawing.Point(516, 10)
        Me.lblCarton2.Name = "lblCarton2"
        Me.lblCarton2.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton2.TabIndex = 35
        Me.lblCarton2.Text = "Cartón número:"
        '
        'lblCarton1
        '
        Me.lblCarton1.AutoSize = True
        Me.lblCarton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarton1.ForeColor = System.Drawing.Color.Red
        Me.lblCarton1.Location = New System.Drawing.Point(17, 11)
        Me.lblCarton1.Name = "lblCarton1"
        Me.lblCarton1.Size = New System.Drawing.Size(112, 16)
        Me.lblCarton1.TabIndex = 9
        Me.lblCarton1.Text = "Cartón número:"
        '
        'pCarton5
        '
        Me.pCarton5.Controls.Add(Me.txtC5N27)
        Me.pCarton5.Controls.Add(Me.txtC5N24)
        Me.pCarton5.Controls.Add(Me.txtC5N21)
        Me.pCarton5.Controls.Add(Me.txtC5N18)
        Me.pCarton5.Controls.Add(Me.txtC5N15)
        Me.pCarton5.Controls.Add(Me.txtC5N12)
        Me.pCarton5.Controls.Add(Me.txtC5N09)
        Me.pCarton5.Controls.Add(Me.txtC5N06)
        Me.pCarton5.Controls.Add(Me.txtC5N03)
        Me.pCarton5.Controls.Add(Me.txtC5N26)
        Me.pCarton5.Controls.Add(Me.txtC5N23)
        Me.pCarton5.Controls.Add(Me.txtC5N20)
        Me.pCarton5.Controls.Add(Me.txtC5N17)
        Me.pCarton5.Controls.Add(Me.txtC5N14)
        Me.pCarton5.Controls.Add(Me.txtC5N11)
        Me.pCarton5.Controls.Add(Me.txtC5N08)
        Me.pCarton5.Controls.Add(Me.txtC5N05)
        Me.pCarton5.Controls.Add(Me.txtC5N02)
        Me.pCarton5.Controls.Add(Me.txtC5N25)
        Me.pCarton5.Controls.Add(Me.txtC5N22)
        Me.pCarton5.Controls.Add(Me.txtC5N19)
        Me.pCarton5.Controls.Add(Me.txtC5N16)
        Me.pCarton5.Controls.Add(Me.txtC5N13)
        Me.pCarton5.Controls.Add(Me.txtC5N10)
        Me.pCarton5.Controls.Add(Me.txtC5N07)
        Me.pCarton5.Controls.Add(Me.txtC5N04)
        Me.pCarton5.Controls.Add(Me.txtC5N01)
        Me.pCarton5.Location = New System.Drawing.Point(12, 414)
        Me.pCarton5.Name = "pCarton5"
        Me.pCarton5.Size = New System.Drawing.Size(469, 147)
        Me.pCarton5.TabIndex = 31
        '
        'txtC5N27
        '
        Me.txtC5N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC5N27.MaxLength = 2
        Me.txtC5N27.Multiline = True
        Me.txtC5N27.Name = "txtC5N27"
        Me.txtC5N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N27.TabIndex = 26
        Me.txtC5N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N24
        '
        Me.txtC5N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC5N24.MaxLength = 2
        Me.txtC5N24.Multiline = True
        Me.txtC5N24.Name = "txtC5N24"
        Me.txtC5N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N24.TabIndex = 25
        Me.txtC5N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N21
        '
        Me.txtC5N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC5N21.MaxLength = 2
        Me.txtC5N21.Multiline = True
        Me.txtC5N21.Name = "txtC5N21"
        Me.txtC5N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N21.TabIndex = 24
        Me.txtC5N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N18
        '
        Me.txtC5N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC5N18.MaxLength = 2
        Me.txtC5N18.Multiline = True
        Me.txtC5N18.Name = "txtC5N18"
        Me.txtC5N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N18.TabIndex = 23
        Me.txtC5N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N15
        '
        Me.txtC5N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC5N15.MaxLength = 2
        Me.txtC5N15.Multiline = True
        Me.txtC5N15.Name = "txtC5N15"
        Me.txtC5N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N15.TabIndex = 22
        Me.txtC5N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N12
        '
        Me.txtC5N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC5N12.MaxLength = 2
        Me.txtC5N12.Multiline = True
        Me.txtC5N12.Name = "txtC5N12"
        Me.txtC5N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N12.TabIndex = 21
        Me.txtC5N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N09
        '
        Me.txtC5N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC5N09.MaxLength = 2
        Me.txtC5N09.Multiline = True
        Me.txtC5N09.Name = "txtC5N09"
        Me.txtC5N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N09.TabIndex = 20
        Me.txtC5N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N06
        '
        Me.txtC5N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC5N06.MaxLength = 2
        Me.txtC5N06.Multiline = True
        Me.txtC5N06.Name = "txtC5N06"
        Me.txtC5N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N06.TabIndex = 19
        Me.txtC5N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N03
        '
        Me.txtC5N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC5N03.MaxLength = 2
        Me.txtC5N03.Multiline = True
        Me.txtC5N03.Name = "txtC5N03"
        Me.txtC5N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N03.TabIndex = 18
        Me.txtC5N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N26
        '
        Me.txtC5N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC5N26.MaxLength = 2
        Me.txtC5N26.Multiline = True
        Me.txtC5N26.Name = "txtC5N26"
        Me.txtC5N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N26.TabIndex = 17
        Me.txtC5N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N23
        '
        Me.txtC5N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC5N23.MaxLength = 2
        Me.txtC5N23.Multiline = True
        Me.txtC5N23.Name = "txtC5N23"
        Me.txtC5N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N23.TabIndex = 16
        Me.txtC5N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N20
        '
        Me.txtC5N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC5N20.MaxLength = 2
        Me.txtC5N20.Multiline = True
        Me.txtC5N20.Name = "txtC5N20"
        Me.txtC5N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N20.TabIndex = 15
        Me.txtC5N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N17
        '
        Me.txtC5N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC5N17.MaxLength = 2
        Me.txtC5N17.Multiline = True
        Me.txtC5N17.Name = "txtC5N17"
        Me.txtC5N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N17.TabIndex = 14
        Me.txtC5N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N14
        '
        Me.txtC5N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC5N14.MaxLength = 2
        Me.txtC5N14.Multiline = True
        Me.txtC5N14.Name = "txtC5N14"
        Me.txtC5N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N14.TabIndex = 13
        Me.txtC5N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N11
        '
        Me.txtC5N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC5N11.MaxLength = 2
        Me.txtC5N11.Multiline = True
        Me.txtC5N11.Name = "txtC5N11"
        Me.txtC5N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N11.TabIndex = 12
        Me.txtC5N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N08
        '
        Me.txtC5N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC5N08.MaxLength = 2
        Me.txtC5N08.Multiline = True
        Me.txtC5N08.Name = "txtC5N08"
        Me.txtC5N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N08.TabIndex = 11
        Me.txtC5N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N05
        '
        Me.txtC5N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC5N05.MaxLength = 2
        Me.txtC5N05.Multiline = True
        Me.txtC5N05.Name = "txtC5N05"
        Me.txtC5N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N05.TabIndex = 10
        Me.txtC5N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N02
        '
        Me.txtC5N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC5N02.MaxLength = 2
        Me.txtC5N02.Multiline = True
        Me.txtC5N02.Name = "txtC5N02"
        Me.txtC5N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N02.TabIndex = 9
        Me.txtC5N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N25
        '
        Me.txtC5N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC5N25.MaxLength = 2
        Me.txtC5N25.Multiline = True
        Me.txtC5N25.Name = "txtC5N25"
        Me.txtC5N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N25.TabIndex = 8
        Me.txtC5N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N22
        '
        Me.txtC5N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC5N22.MaxLength = 2
        Me.txtC5N22.Multiline = True
        Me.txtC5N22.Name = "txtC5N22"
        Me.txtC5N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N22.TabIndex = 7
        Me.txtC5N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N19
        '
        Me.txtC5N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC5N19.MaxLength = 2
        Me.txtC5N19.Multiline = True
        Me.txtC5N19.Name = "txtC5N19"
        Me.txtC5N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N19.TabIndex = 6
        Me.txtC5N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N16
        '
        Me.txtC5N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC5N16.MaxLength = 2
        Me.txtC5N16.Multiline = True
        Me.txtC5N16.Name = "txtC5N16"
        Me.txtC5N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N16.TabIndex = 5
        Me.txtC5N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N13
        '
        Me.txtC5N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC5N13.MaxLength = 2
        Me.txtC5N13.Multiline = True
        Me.txtC5N13.Name = "txtC5N13"
        Me.txtC5N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N13.TabIndex = 4
        Me.txtC5N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N10
        '
        Me.txtC5N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC5N10.MaxLength = 2
        Me.txtC5N10.Multiline = True
        Me.txtC5N10.Name = "txtC5N10"
        Me.txtC5N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N10.TabIndex = 3
        Me.txtC5N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N07
        '
        Me.txtC5N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC5N07.MaxLength = 2
        Me.txtC5N07.Multiline = True
        Me.txtC5N07.Name = "txtC5N07"
        Me.txtC5N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N07.TabIndex = 2
        Me.txtC5N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N04
        '
        Me.txtC5N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC5N04.MaxLength = 2
        Me.txtC5N04.Multiline = True
        Me.txtC5N04.Name = "txtC5N04"
        Me.txtC5N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N04.TabIndex = 1
        Me.txtC5N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC5N01
        '
        Me.txtC5N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC5N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC5N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC5N01.MaxLength = 2
        Me.txtC5N01.Multiline = True
        Me.txtC5N01.Name = "txtC5N01"
        Me.txtC5N01.Size = New System.Drawing.Size(53, 49)
        Me.txtC5N01.TabIndex = 0
        Me.txtC5N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pCarton6
        '
        Me.pCarton6.Controls.Add(Me.txtC6N27)
        Me.pCarton6.Controls.Add(Me.txtC6N24)
        Me.pCarton6.Controls.Add(Me.txtC6N21)
        Me.pCarton6.Controls.Add(Me.txtC6N18)
        Me.pCarton6.Controls.Add(Me.txtC6N15)
        Me.pCarton6.Controls.Add(Me.txtC6N12)
        Me.pCarton6.Controls.Add(Me.txtC6N09)
        Me.pCarton6.Controls.Add(Me.txtC6N06)
        Me.pCarton6.Controls.Add(Me.txtC6N03)
        Me.pCarton6.Controls.Add(Me.txtC6N26)
        Me.pCarton6.Controls.Add(Me.txtC6N23)
        Me.pCarton6.Controls.Add(Me.txtC6N20)
        Me.pCarton6.Controls.Add(Me.txtC6N17)
        Me.pCarton6.Controls.Add(Me.txtC6N14)
        Me.pCarton6.Controls.Add(Me.txtC6N11)
        Me.pCarton6.Controls.Add(Me.txtC6N08)
        Me.pCarton6.Controls.Add(Me.txtC6N05)
        Me.pCarton6.Controls.Add(Me.txtC6N02)
        Me.pCarton6.Controls.Add(Me.txtC6N25)
        Me.pCarton6.Controls.Add(Me.txtC6N22)
        Me.pCarton6.Controls.Add(Me.txtC6N19)
        Me.pCarton6.Controls.Add(Me.txtC6N16)
        Me.pCarton6.Controls.Add(Me.txtC6N13)
        Me.pCarton6.Controls.Add(Me.txtC6N10)
        Me.pCarton6.Controls.Add(Me.txtC6N07)
        Me.pCarton6.Controls.Add(Me.txtC6N04)
        Me.pCarton6.Controls.Add(Me.txtC6N01)
        Me.pCarton6.Location = New System.Drawing.Point(511, 413)
        Me.pCarton6.Name = "pCarton6"
        Me.pCarton6.Size = New System.Drawing.Size(469, 147)
        Me.pCarton6.TabIndex = 33
        '
        'txtC6N27
        '
        Me.txtC6N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC6N27.MaxLength = 2
        Me.txtC6N27.Multiline = True
        Me.txtC6N27.Name = "txtC6N27"
        Me.txtC6N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N27.TabIndex = 26
        Me.txtC6N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N24
        '
        Me.txtC6N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC6N24.MaxLength = 2
        Me.txtC6N24.Multiline = True
        Me.txtC6N24.Name = "txtC6N24"
        Me.txtC6N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N24.TabIndex = 25
        Me.txtC6N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N21
        '
        Me.txtC6N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC6N21.MaxLength = 2
        Me.txtC6N21.Multiline = True
        Me.txtC6N21.Name = "txtC6N21"
        Me.txtC6N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N21.TabIndex = 24
        Me.txtC6N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N18
        '
        Me.txtC6N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC6N18.MaxLength = 2
        Me.txtC6N18.Multiline = True
        Me.txtC6N18.Name = "txtC6N18"
        Me.txtC6N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N18.TabIndex = 23
        Me.txtC6N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N15
        '
        Me.txtC6N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC6N15.MaxLength = 2
        Me.txtC6N15.Multiline = True
        Me.txtC6N15.Name = "txtC6N15"
        Me.txtC6N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N15.TabIndex = 22
        Me.txtC6N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N12
        '
        Me.txtC6N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC6N12.MaxLength = 2
        Me.txtC6N12.Multiline = True
        Me.txtC6N12.Name = "txtC6N12"
        Me.txtC6N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N12.TabIndex = 21
        Me.txtC6N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N09
        '
        Me.txtC6N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC6N09.MaxLength = 2
        Me.txtC6N09.Multiline = True
        Me.txtC6N09.Name = "txtC6N09"
        Me.txtC6N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N09.TabIndex = 20
        Me.txtC6N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N06
        '
        Me.txtC6N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC6N06.MaxLength = 2
        Me.txtC6N06.Multiline = True
        Me.txtC6N06.Name = "txtC6N06"
        Me.txtC6N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N06.TabIndex = 19
        Me.txtC6N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N03
        '
        Me.txtC6N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC6N03.MaxLength = 2
        Me.txtC6N03.Multiline = True
        Me.txtC6N03.Name = "txtC6N03"
        Me.txtC6N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N03.TabIndex = 18
        Me.txtC6N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N26
        '
        Me.txtC6N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC6N26.MaxLength = 2
        Me.txtC6N26.Multiline = True
        Me.txtC6N26.Name = "txtC6N26"
        Me.txtC6N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N26.TabIndex = 17
        Me.txtC6N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N23
        '
        Me.txtC6N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC6N23.MaxLength = 2
        Me.txtC6N23.Multiline = True
        Me.txtC6N23.Name = "txtC6N23"
        Me.txtC6N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N23.TabIndex = 16
        Me.txtC6N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N20
        '
        Me.txtC6N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC6N20.MaxLength = 2
        Me.txtC6N20.Multiline = True
        Me.txtC6N20.Name = "txtC6N20"
        Me.txtC6N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N20.TabIndex = 15
        Me.txtC6N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N17
        '
        Me.txtC6N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC6N17.MaxLength = 2
        Me.txtC6N17.Multiline = True
        Me.txtC6N17.Name = "txtC6N17"
        Me.txtC6N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N17.TabIndex = 14
        Me.txtC6N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N14
        '
        Me.txtC6N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC6N14.MaxLength = 2
        Me.txtC6N14.Multiline = True
        Me.txtC6N14.Name = "txtC6N14"
        Me.txtC6N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N14.TabIndex = 13
        Me.txtC6N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N11
        '
        Me.txtC6N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC6N11.MaxLength = 2
        Me.txtC6N11.Multiline = True
        Me.txtC6N11.Name = "txtC6N11"
        Me.txtC6N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N11.TabIndex = 12
        Me.txtC6N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N08
        '
        Me.txtC6N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC6N08.MaxLength = 2
        Me.txtC6N08.Multiline = True
        Me.txtC6N08.Name = "txtC6N08"
        Me.txtC6N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N08.TabIndex = 11
        Me.txtC6N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N05
        '
        Me.txtC6N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC6N05.MaxLength = 2
        Me.txtC6N05.Multiline = True
        Me.txtC6N05.Name = "txtC6N05"
        Me.txtC6N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N05.TabIndex = 10
        Me.txtC6N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N02
        '
        Me.txtC6N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC6N02.MaxLength = 2
        Me.txtC6N02.Multiline = True
        Me.txtC6N02.Name = "txtC6N02"
        Me.txtC6N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N02.TabIndex = 9
        Me.txtC6N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N25
        '
        Me.txtC6N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC6N25.MaxLength = 2
        Me.txtC6N25.Multiline = True
        Me.txtC6N25.Name = "txtC6N25"
        Me.txtC6N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N25.TabIndex = 8
        Me.txtC6N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N22
        '
        Me.txtC6N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC6N22.MaxLength = 2
        Me.txtC6N22.Multiline = True
        Me.txtC6N22.Name = "txtC6N22"
        Me.txtC6N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N22.TabIndex = 7
        Me.txtC6N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N19
        '
        Me.txtC6N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC6N19.MaxLength = 2
        Me.txtC6N19.Multiline = True
        Me.txtC6N19.Name = "txtC6N19"
        Me.txtC6N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N19.TabIndex = 6
        Me.txtC6N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N16
        '
        Me.txtC6N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC6N16.MaxLength = 2
        Me.txtC6N16.Multiline = True
        Me.txtC6N16.Name = "txtC6N16"
        Me.txtC6N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N16.TabIndex = 5
        Me.txtC6N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N13
        '
        Me.txtC6N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC6N13.MaxLength = 2
        Me.txtC6N13.Multiline = True
        Me.txtC6N13.Name = "txtC6N13"
        Me.txtC6N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N13.TabIndex = 4
        Me.txtC6N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N10
        '
        Me.txtC6N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC6N10.MaxLength = 2
        Me.txtC6N10.Multiline = True
        Me.txtC6N10.Name = "txtC6N10"
        Me.txtC6N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N10.TabIndex = 3
        Me.txtC6N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N07
        '
        Me.txtC6N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC6N07.MaxLength = 2
        Me.txtC6N07.Multiline = True
        Me.txtC6N07.Name = "txtC6N07"
        Me.txtC6N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N07.TabIndex = 2
        Me.txtC6N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N04
        '
        Me.txtC6N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC6N04.MaxLength = 2
        Me.txtC6N04.Multiline = True
        Me.txtC6N04.Name = "txtC6N04"
        Me.txtC6N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC6N04.TabIndex = 1
        Me.txtC6N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC6N01
        '
        Me.txtC6N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC6N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC6N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC6N01.MaxLength = 2
        Me.txtC6N01.Multiline = True
        Me.txtC6N01.Name = "txtC6N01"
        Me.txtC6N01.Size = New System.Drawing.Size(53, 59)
        Me.txtC6N01.TabIndex = 0
        Me.txtC6N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pSombraCarton5
        '
        Me.pSombraCarton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton5.Location = New System.Drawing.Point(20, 409)
        Me.pSombraCarton5.Name = "pSombraCarton5"
        Me.pSombraCarton5.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton5.TabIndex = 32
        '
        'pSombraCarton6
        '
        Me.pSombraCarton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton6.Location = New System.Drawing.Point(519, 408)
        Me.pSombraCarton6.Name = "pSombraCarton6"
        Me.pSombraCarton6.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton6.TabIndex = 34
        '
        'pCarton3
        '
        Me.pCarton3.Controls.Add(Me.txtC3N27)
        Me.pCarton3.Controls.Add(Me.txtC3N24)
        Me.pCarton3.Controls.Add(Me.txtC3N21)
        Me.pCarton3.Controls.Add(Me.txtC3N18)
        Me.pCarton3.Controls.Add(Me.txtC3N15)
        Me.pCarton3.Controls.Add(Me.txtC3N12)
        Me.pCarton3.Controls.Add(Me.txtC3N09)
        Me.pCarton3.Controls.Add(Me.txtC3N06)
        Me.pCarton3.Controls.Add(Me.txtC3N03)
        Me.pCarton3.Controls.Add(Me.txtC3N26)
        Me.pCarton3.Controls.Add(Me.txtC3N23)
        Me.pCarton3.Controls.Add(Me.txtC3N20)
        Me.pCarton3.Controls.Add(Me.txtC3N17)
        Me.pCarton3.Controls.Add(Me.txtC3N14)
        Me.pCarton3.Controls.Add(Me.txtC3N11)
        Me.pCarton3.Controls.Add(Me.txtC3N08)
        Me.pCarton3.Controls.Add(Me.txtC3N05)
        Me.pCarton3.Controls.Add(Me.txtC3N02)
        Me.pCarton3.Controls.Add(Me.txtC3N25)
        Me.pCarton3.Controls.Add(Me.txtC3N22)
        Me.pCarton3.Controls.Add(Me.txtC3N19)
        Me.pCarton3.Controls.Add(Me.txtC3N16)
        Me.pCarton3.Controls.Add(Me.txtC3N13)
        Me.pCarton3.Controls.Add(Me.txtC3N10)
        Me.pCarton3.Controls.Add(Me.txtC3N07)
        Me.pCarton3.Controls.Add(Me.txtC3N04)
        Me.pCarton3.Controls.Add(Me.txtC3N01)
        Me.pCarton3.Location = New System.Drawing.Point(12, 220)
        Me.pCarton3.Name = "pCarton3"
        Me.pCarton3.Size = New System.Drawing.Size(469, 147)
        Me.pCarton3.TabIndex = 27
        '
        'txtC3N27
        '
        Me.txtC3N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC3N27.MaxLength = 2
        Me.txtC3N27.Multiline = True
        Me.txtC3N27.Name = "txtC3N27"
        Me.txtC3N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N27.TabIndex = 26
        Me.txtC3N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N24
        '
        Me.txtC3N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC3N24.MaxLength = 2
        Me.txtC3N24.Multiline = True
        Me.txtC3N24.Name = "txtC3N24"
        Me.txtC3N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N24.TabIndex = 25
        Me.txtC3N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N21
        '
        Me.txtC3N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC3N21.MaxLength = 2
        Me.txtC3N21.Multiline = True
        Me.txtC3N21.Name = "txtC3N21"
        Me.txtC3N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N21.TabIndex = 24
        Me.txtC3N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N18
        '
        Me.txtC3N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC3N18.MaxLength = 2
        Me.txtC3N18.Multiline = True
        Me.txtC3N18.Name = "txtC3N18"
        Me.txtC3N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N18.TabIndex = 23
        Me.txtC3N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N15
        '
        Me.txtC3N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC3N15.MaxLength = 2
        Me.txtC3N15.Multiline = True
        Me.txtC3N15.Name = "txtC3N15"
        Me.txtC3N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N15.TabIndex = 22
        Me.txtC3N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N12
        '
        Me.txtC3N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC3N12.MaxLength = 2
        Me.txtC3N12.Multiline = True
        Me.txtC3N12.Name = "txtC3N12"
        Me.txtC3N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N12.TabIndex = 21
        Me.txtC3N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N09
        '
        Me.txtC3N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC3N09.MaxLength = 2
        Me.txtC3N09.Multiline = True
        Me.txtC3N09.Name = "txtC3N09"
        Me.txtC3N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N09.TabIndex = 20
        Me.txtC3N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N06
        '
        Me.txtC3N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC3N06.MaxLength = 2
        Me.txtC3N06.Multiline = True
        Me.txtC3N06.Name = "txtC3N06"
        Me.txtC3N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N06.TabIndex = 19
        Me.txtC3N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N03
        '
        Me.txtC3N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC3N03.MaxLength = 2
        Me.txtC3N03.Multiline = True
        Me.txtC3N03.Name = "txtC3N03"
        Me.txtC3N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N03.TabIndex = 18
        Me.txtC3N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N26
        '
        Me.txtC3N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC3N26.MaxLength = 2
        Me.txtC3N26.Multiline = True
        Me.txtC3N26.Name = "txtC3N26"
        Me.txtC3N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N26.TabIndex = 17
        Me.txtC3N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N23
        '
        Me.txtC3N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC3N23.MaxLength = 2
        Me.txtC3N23.Multiline = True
        Me.txtC3N23.Name = "txtC3N23"
        Me.txtC3N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N23.TabIndex = 16
        Me.txtC3N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N20
        '
        Me.txtC3N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC3N20.MaxLength = 2
        Me.txtC3N20.Multiline = True
        Me.txtC3N20.Name = "txtC3N20"
        Me.txtC3N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N20.TabIndex = 15
        Me.txtC3N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N17
        '
        Me.txtC3N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC3N17.MaxLength = 2
        Me.txtC3N17.Multiline = True
        Me.txtC3N17.Name = "txtC3N17"
        Me.txtC3N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N17.TabIndex = 14
        Me.txtC3N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N14
        '
        Me.txtC3N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC3N14.MaxLength = 2
        Me.txtC3N14.Multiline = True
        Me.txtC3N14.Name = "txtC3N14"
        Me.txtC3N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N14.TabIndex = 13
        Me.txtC3N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N11
        '
        Me.txtC3N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC3N11.MaxLength = 2
        Me.txtC3N11.Multiline = True
        Me.txtC3N11.Name = "txtC3N11"
        Me.txtC3N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N11.TabIndex = 12
        Me.txtC3N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N08
        '
        Me.txtC3N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC3N08.MaxLength = 2
        Me.txtC3N08.Multiline = True
        Me.txtC3N08.Name = "txtC3N08"
        Me.txtC3N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N08.TabIndex = 11
        Me.txtC3N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N05
        '
        Me.txtC3N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC3N05.MaxLength = 2
        Me.txtC3N05.Multiline = True
        Me.txtC3N05.Name = "txtC3N05"
        Me.txtC3N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N05.TabIndex = 10
        Me.txtC3N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N02
        '
        Me.txtC3N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC3N02.MaxLength = 2
        Me.txtC3N02.Multiline = True
        Me.txtC3N02.Name = "txtC3N02"
        Me.txtC3N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N02.TabIndex = 9
        Me.txtC3N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N25
        '
        Me.txtC3N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC3N25.MaxLength = 2
        Me.txtC3N25.Multiline = True
        Me.txtC3N25.Name = "txtC3N25"
        Me.txtC3N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N25.TabIndex = 8
        Me.txtC3N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N22
        '
        Me.txtC3N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC3N22.MaxLength = 2
        Me.txtC3N22.Multiline = True
        Me.txtC3N22.Name = "txtC3N22"
        Me.txtC3N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N22.TabIndex = 7
        Me.txtC3N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N19
        '
        Me.txtC3N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC3N19.MaxLength = 2
        Me.txtC3N19.Multiline = True
        Me.txtC3N19.Name = "txtC3N19"
        Me.txtC3N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N19.TabIndex = 6
        Me.txtC3N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N16
        '
        Me.txtC3N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC3N16.MaxLength = 2
        Me.txtC3N16.Multiline = True
        Me.txtC3N16.Name = "txtC3N16"
        Me.txtC3N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N16.TabIndex = 5
        Me.txtC3N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N13
        '
        Me.txtC3N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC3N13.MaxLength = 2
        Me.txtC3N13.Multiline = True
        Me.txtC3N13.Name = "txtC3N13"
        Me.txtC3N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N13.TabIndex = 4
        Me.txtC3N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N10
        '
        Me.txtC3N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC3N10.MaxLength = 2
        Me.txtC3N10.Multiline = True
        Me.txtC3N10.Name = "txtC3N10"
        Me.txtC3N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N10.TabIndex = 3
        Me.txtC3N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N07
        '
        Me.txtC3N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC3N07.MaxLength = 2
        Me.txtC3N07.Multiline = True
        Me.txtC3N07.Name = "txtC3N07"
        Me.txtC3N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N07.TabIndex = 2
        Me.txtC3N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N04
        '
        Me.txtC3N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC3N04.MaxLength = 2
        Me.txtC3N04.Multiline = True
        Me.txtC3N04.Name = "txtC3N04"
        Me.txtC3N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N04.TabIndex = 1
        Me.txtC3N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3N01
        '
        Me.txtC3N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC3N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC3N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC3N01.MaxLength = 2
        Me.txtC3N01.Multiline = True
        Me.txtC3N01.Name = "txtC3N01"
        Me.txtC3N01.Size = New System.Drawing.Size(53, 49)
        Me.txtC3N01.TabIndex = 0
        Me.txtC3N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pCarton4
        '
        Me.pCarton4.Controls.Add(Me.txtC4N27)
        Me.pCarton4.Controls.Add(Me.txtC4N24)
        Me.pCarton4.Controls.Add(Me.txtC4N21)
        Me.pCarton4.Controls.Add(Me.txtC4N18)
        Me.pCarton4.Controls.Add(Me.txtC4N15)
        Me.pCarton4.Controls.Add(Me.txtC4N12)
        Me.pCarton4.Controls.Add(Me.txtC4N09)
        Me.pCarton4.Controls.Add(Me.txtC4N06)
        Me.pCarton4.Controls.Add(Me.txtC4N03)
        Me.pCarton4.Controls.Add(Me.txtC4N26)
        Me.pCarton4.Controls.Add(Me.txtC4N23)
        Me.pCarton4.Controls.Add(Me.txtC4N20)
        Me.pCarton4.Controls.Add(Me.txtC4N17)
        Me.pCarton4.Controls.Add(Me.txtC4N14)
        Me.pCarton4.Controls.Add(Me.txtC4N11)
        Me.pCarton4.Controls.Add(Me.txtC4N08)
        Me.pCarton4.Controls.Add(Me.txtC4N05)
        Me.pCarton4.Controls.Add(Me.txtC4N02)
        Me.pCarton4.Controls.Add(Me.txtC4N25)
        Me.pCarton4.Controls.Add(Me.txtC4N22)
        Me.pCarton4.Controls.Add(Me.txtC4N19)
        Me.pCarton4.Controls.Add(Me.txtC4N16)
        Me.pCarton4.Controls.Add(Me.txtC4N13)
        Me.pCarton4.Controls.Add(Me.txtC4N10)
        Me.pCarton4.Controls.Add(Me.txtC4N07)
        Me.pCarton4.Controls.Add(Me.txtC4N04)
        Me.pCarton4.Controls.Add(Me.txtC4N01)
        Me.pCarton4.Location = New System.Drawing.Point(511, 219)
        Me.pCarton4.Name = "pCarton4"
        Me.pCarton4.Size = New System.Drawing.Size(469, 147)
        Me.pCarton4.TabIndex = 29
        '
        'txtC4N27
        '
        Me.txtC4N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC4N27.MaxLength = 2
        Me.txtC4N27.Multiline = True
        Me.txtC4N27.Name = "txtC4N27"
        Me.txtC4N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N27.TabIndex = 26
        Me.txtC4N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N24
        '
        Me.txtC4N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC4N24.MaxLength = 2
        Me.txtC4N24.Multiline = True
        Me.txtC4N24.Name = "txtC4N24"
        Me.txtC4N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N24.TabIndex = 25
        Me.txtC4N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N21
        '
        Me.txtC4N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC4N21.MaxLength = 2
        Me.txtC4N21.Multiline = True
        Me.txtC4N21.Name = "txtC4N21"
        Me.txtC4N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N21.TabIndex = 24
        Me.txtC4N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N18
        '
        Me.txtC4N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC4N18.MaxLength = 2
        Me.txtC4N18.Multiline = True
        Me.txtC4N18.Name = "txtC4N18"
        Me.txtC4N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N18.TabIndex = 23
        Me.txtC4N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N15
        '
        Me.txtC4N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC4N15.MaxLength = 2
        Me.txtC4N15.Multiline = True
        Me.txtC4N15.Name = "txtC4N15"
        Me.txtC4N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N15.TabIndex = 22
        Me.txtC4N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N12
        '
        Me.txtC4N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC4N12.MaxLength = 2
        Me.txtC4N12.Multiline = True
        Me.txtC4N12.Name = "txtC4N12"
        Me.txtC4N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N12.TabIndex = 21
        Me.txtC4N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N09
        '
        Me.txtC4N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC4N09.MaxLength = 2
        Me.txtC4N09.Multiline = True
        Me.txtC4N09.Name = "txtC4N09"
        Me.txtC4N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N09.TabIndex = 20
        Me.txtC4N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N06
        '
        Me.txtC4N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC4N06.MaxLength = 2
        Me.txtC4N06.Multiline = True
        Me.txtC4N06.Name = "txtC4N06"
        Me.txtC4N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N06.TabIndex = 19
        Me.txtC4N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N03
        '
        Me.txtC4N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC4N03.MaxLength = 2
        Me.txtC4N03.Multiline = True
        Me.txtC4N03.Name = "txtC4N03"
        Me.txtC4N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N03.TabIndex = 18
        Me.txtC4N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N26
        '
        Me.txtC4N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC4N26.MaxLength = 2
        Me.txtC4N26.Multiline = True
        Me.txtC4N26.Name = "txtC4N26"
        Me.txtC4N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N26.TabIndex = 17
        Me.txtC4N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N23
        '
        Me.txtC4N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC4N23.MaxLength = 2
        Me.txtC4N23.Multiline = True
        Me.txtC4N23.Name = "txtC4N23"
        Me.txtC4N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N23.TabIndex = 16
        Me.txtC4N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N20
        '
        Me.txtC4N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC4N20.MaxLength = 2
        Me.txtC4N20.Multiline = True
        Me.txtC4N20.Name = "txtC4N20"
        Me.txtC4N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N20.TabIndex = 15
        Me.txtC4N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N17
        '
        Me.txtC4N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC4N17.MaxLength = 2
        Me.txtC4N17.Multiline = True
        Me.txtC4N17.Name = "txtC4N17"
        Me.txtC4N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N17.TabIndex = 14
        Me.txtC4N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N14
        '
        Me.txtC4N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC4N14.MaxLength = 2
        Me.txtC4N14.Multiline = True
        Me.txtC4N14.Name = "txtC4N14"
        Me.txtC4N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N14.TabIndex = 13
        Me.txtC4N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N11
        '
        Me.txtC4N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC4N11.MaxLength = 2
        Me.txtC4N11.Multiline = True
        Me.txtC4N11.Name = "txtC4N11"
        Me.txtC4N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N11.TabIndex = 12
        Me.txtC4N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N08
        '
        Me.txtC4N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC4N08.MaxLength = 2
        Me.txtC4N08.Multiline = True
        Me.txtC4N08.Name = "txtC4N08"
        Me.txtC4N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N08.TabIndex = 11
        Me.txtC4N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N05
        '
        Me.txtC4N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC4N05.MaxLength = 2
        Me.txtC4N05.Multiline = True
        Me.txtC4N05.Name = "txtC4N05"
        Me.txtC4N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N05.TabIndex = 10
        Me.txtC4N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N02
        '
        Me.txtC4N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC4N02.MaxLength = 2
        Me.txtC4N02.Multiline = True
        Me.txtC4N02.Name = "txtC4N02"
        Me.txtC4N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N02.TabIndex = 9
        Me.txtC4N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N25
        '
        Me.txtC4N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC4N25.MaxLength = 2
        Me.txtC4N25.Multiline = True
        Me.txtC4N25.Name = "txtC4N25"
        Me.txtC4N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N25.TabIndex = 8
        Me.txtC4N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N22
        '
        Me.txtC4N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC4N22.MaxLength = 2
        Me.txtC4N22.Multiline = True
        Me.txtC4N22.Name = "txtC4N22"
        Me.txtC4N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N22.TabIndex = 7
        Me.txtC4N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N19
        '
        Me.txtC4N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC4N19.MaxLength = 2
        Me.txtC4N19.Multiline = True
        Me.txtC4N19.Name = "txtC4N19"
        Me.txtC4N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N19.TabIndex = 6
        Me.txtC4N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N16
        '
        Me.txtC4N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC4N16.MaxLength = 2
        Me.txtC4N16.Multiline = True
        Me.txtC4N16.Name = "txtC4N16"
        Me.txtC4N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N16.TabIndex = 5
        Me.txtC4N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N13
        '
        Me.txtC4N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC4N13.MaxLength = 2
        Me.txtC4N13.Multiline = True
        Me.txtC4N13.Name = "txtC4N13"
        Me.txtC4N13.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N13.TabIndex = 4
        Me.txtC4N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N10
        '
        Me.txtC4N10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N10.Location = New System.Drawing.Point(156, 1)
        Me.txtC4N10.MaxLength = 2
        Me.txtC4N10.Multiline = True
        Me.txtC4N10.Name = "txtC4N10"
        Me.txtC4N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N10.TabIndex = 3
        Me.txtC4N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N07
        '
        Me.txtC4N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC4N07.MaxLength = 2
        Me.txtC4N07.Multiline = True
        Me.txtC4N07.Name = "txtC4N07"
        Me.txtC4N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N07.TabIndex = 2
        Me.txtC4N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N04
        '
        Me.txtC4N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC4N04.MaxLength = 2
        Me.txtC4N04.Multiline = True
        Me.txtC4N04.Name = "txtC4N04"
        Me.txtC4N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC4N04.TabIndex = 1
        Me.txtC4N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4N01
        '
        Me.txtC4N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC4N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC4N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC4N01.MaxLength = 2
        Me.txtC4N01.Multiline = True
        Me.txtC4N01.Name = "txtC4N01"
        Me.txtC4N01.Size = New System.Drawing.Size(53, 59)
        Me.txtC4N01.TabIndex = 0
        Me.txtC4N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pSombraCarton3
        '
        Me.pSombraCarton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton3.Location = New System.Drawing.Point(20, 215)
        Me.pSombraCarton3.Name = "pSombraCarton3"
        Me.pSombraCarton3.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton3.TabIndex = 28
        '
        'pSombraCarton4
        '
        Me.pSombraCarton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pSombraCarton4.Location = New System.Drawing.Point(519, 214)
        Me.pSombraCarton4.Name = "pSombraCarton4"
        Me.pSombraCarton4.Size = New System.Drawing.Size(472, 137)
        Me.pSombraCarton4.TabIndex = 30
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNuevaSerie, Me.tsbAbrirSerie, Me.tsbModificar, Me.tsbEliminar, Me.tsbGenerador, Me.ToolStripSeparator1, Me.tsbIntroducirNumero, Me.tsbIntroducirSimbolo, Me.ToolStripSeparator2, Me.tsbAtras, Me.tsbsiguiente, Me.ToolStripSeparator3, Me.tsbImprimir, Me.tsbAyuda})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1032, 52)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbNuevaSerie
        '
        Me.tsbNuevaSerie.Image = CType(resources.GetObject("tsbNuevaSerie.Image"), System.Drawing.Image)
        Me.tsbNuevaSerie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNuevaSerie.Name = "tsbNuevaSerie"
        Me.tsbNuevaSerie.Size = New System.Drawing.Size(68, 49)
        Me.tsbNuevaSerie.Text = "Nueva serie"
        Me.tsbNuevaSerie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbNuevaSerie.ToolTipText = "Nueva"
        '
        'tsbAbrirSerie
        '
        Me.tsbAbrirSerie.Image = CType(resources.GetObject("tsbAbrirSerie.Image"), System.Drawing.Image)
        Me.tsbAbrirSerie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAbrirSerie.Name = "tsbAbrirSerie"
        Me.tsbAbrirSerie.Size = New System.Drawing.Size(60, 49)
        Me.tsbAbrirSerie.Text = "Abrir serie"
        Me.tsbAbrirSerie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAbrirSerie.ToolTipText = "Abrir serie"
        '
        'tsbModificar
        '
        Me.tsbModificar.Image = CType(resources.GetObject("tsbModificar.Image"), System.Drawing.Image)
        Me.tsbModificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbModificar.Name = "tsbModificar"
        Me.tsbModificar.Size = New System.Drawing.Size(80, 49)
        Me.tsbModificar.Text = "Modificar serie"
        Me.tsbModificar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbModificar.ToolTipText = "Modificar serie"
        '
        'tsbEliminar
        '
        Me.tsbEliminar.Image = CType(resources.GetObject("tsbEliminar.Image"), System.Drawing.Image)
        Me.tsbEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEliminar.Name = "tsbEliminar"
        Me.tsbEliminar.Size = New System.Drawing.Size(73, 49)
        Me.tsbEliminar.Text = "Eliminar serie"
        Me.tsbEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEliminar.ToolTipText = "Eliminar serie"
        '
        'tsbGenerador
        '
        Me.tsbGenerador.Image = CType(resources.GetObject("tsbGenerador.Image"), System.Drawing.Image)
        Me.tsbGenerador.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGenerador.Name = "tsbGenerador"
        Me.tsbGenerador.Size = New System.Drawing.Size(108, 49)
        Me.tsbGenerador.Text = "Generador de series"
        Me.tsbGenerador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbGenerador.ToolTipText = "Generador de series"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'tsbIntroducirNumero
        '
        Me.tsbIntroducirNumero.Image = CType(resources.GetObject("tsbIntroducirNumero.Image"), System.Drawing.Image)
        Me.tsbIntroducirNumero.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbIntroducirNumero.Name = "tsbIntroducirNumero"
        Me.tsbIntroducirNumero.Size = New System.Drawing.Size(97, 49)
        Me.tsbIntroducirNumero.Text = "Introducir número"
        Me.tsbIntroducirNumero.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbIntroducirNumero.ToolTipText = "Introducir número"
        '
        'tsbIntroducirSimbolo
        '
        Me.tsbIntroducirSimbolo.Image = CType(resources.GetObject("tsbIntroducirSimbolo.Image"), System.Drawing.Image)
        Me.tsbIntroducirSimbolo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbIntroducirSimbolo.Name = "tsbIntroducirSimbolo"
        Me.tsbIntroducirSimbolo.Size = New System.Drawing.Size(87, 49)
        Me.tsbIntroducirSimbolo.Text = "Introducir Bingo"
        Me.tsbIntroducirSimbolo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbIntroducirSimbolo.ToolTipText = "Introducir Bingo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'tsbAtras
        '
        Me.tsbAtras.Image = CType(resources.GetObject("tsbAtras.Image"), System.Drawing.Image)
        Me.tsbAtras.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAtras.Name = "tsbAtras"
        Me.tsbAtras.Size = New System.Drawing.Size(78, 49)
        Me.tsbAtras.Text = "Cartones ant."
        Me.tsbAtras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAtras.ToolTipText = "Cartones ant."
        '
        'tsbsiguiente
        '
        Me.tsbsiguiente.Image = CType(resources.GetObject("tsbsiguiente.Image"), System.Drawing.Image)
        Me.tsbsiguiente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbsiguiente.Name = "tsbsiguiente"
        Me.tsbsiguiente.Size = New System.Drawing.Size(75, 49)
        Me.tsbsiguiente.Text = "Cartones sig."
        Me.tsbsiguiente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbsiguiente.ToolTipText = "Cartones sig."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'tsbImprimir
        '
        Me.tsbImprimir.Image = CType(resources.GetObject("tsbImprimir.Image"), System.Drawing.Image)
        Me.tsbImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimir.Name = "tsbImprimir"
        Me.tsbImprimir.Size = New System.Drawing.Size(67, 49)
        Me.tsbImprimir.Text = "   Imprimir   "
        Me.tsbImprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbImprimir.ToolTipText = "Imprimir"
        '
        'tsbAyuda
        '
        Me.tsbAyuda.Image = CType(resources.GetObject("tsbAyuda.Image"), System.Drawing.Image)
        Me.tsbAyuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAyuda.Name = "tsbAyuda"
        Me.tsbAyuda.Size = New System.Drawing.Size(60, 49)
        Me.tsbAyuda.Text = "   Ayuda   "
        Me.tsbAyuda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAyuda.ToolTipText = "Ayuda"
        '
        'lblnombreSerie
        '
        Me.lblnombreSerie.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblnombreSerie.AutoSize = True
        Me.lblnombreSerie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnombreSerie.ForeColor = System.Drawing.Color.Red
        Me.lblnombreSerie.Location = New System.Drawing.Point(12, 65)
        Me.lblnombreSerie.Name = "lblnombreSerie"
        Me.lblnombreSerie.Size = New System.Drawing.Size(146, 16)
        Me.lblnombreSerie.TabIndex = 10
        Me.lblnombreSerie.Text = "Seleccione la serie:"
        '
        'cbseries
        '
        Me.cbseries.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cbseries.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbseries.FormattingEnabled = True
        Me.cbseries.Location = New System.Drawing.Point(12, 85)
        Me.cbseries.Name = "cbseries"
        Me.cbseries.Size = New System.Drawing.Size(211, 21)
        Me.cbseries.TabIndex = 0
        '
        'lblInformacion
        '
        Me.lblInformacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblInformacion.ForeColor = System.Drawing.Color.Blue
        Me.lblInformacion.Location = New System.Drawing.Point(12, 109)
        Me.lblInformacion.Name = "lblInformacion"
        Me.lblInformacion.Size = New System.Drawing.Size(965, 23)
        Me.lblInformacion.TabIndex = 12
        Me.lblInformacion.Text = "Edite los números de los cartones pinchando sobre la casilla que desee y escribie" & _
            "ndo el número o pulsando sobre el botón Introducir número de la barra de herrram" & _
            "ientas."
        Me.lblInformacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCartones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1032, 718)
        Me.Controls.Add(Me.lblInformacion)
        Me.Controls.Add(Me.cbseries)
        Me.Controls.Add(Me.lblnombreSerie)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.pPanelCartones)
        Me.Name = "frmCartones"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cartones"
        Me.pCarton1.ResumeLayout(False)
        Me.pCarton1.PerformLayout()
        Me.pCarton2.ResumeLayout(False)
        Me.pCarton2.PerformLayout()
        Me.pPanelCartones.ResumeLayout(False)
        Me.pPanelCartones.PerformLayout()
        Me.pCarton5.ResumeLayout(False)
        Me.pCarton5.PerformLayout()
        Me.pCarton6.ResumeLayout(False)
        Me.pCarton6.PerformLayout()
        Me.pCarton3.ResumeLayout(False)
        Me.pCarton3.PerformLayout()
        Me.pCarton4.ResumeLayout(False)
        Me.pCarton4.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
