<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerCarton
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVerCarton))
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
        Me.lblInformacion = New System.Windows.Forms.Label
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.txtFocus = New System.Windows.Forms.TextBox
        Me.pCarton1.SuspendLayout()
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
        Me.pCarton1.Location = New System.Drawing.Point(7, 48)
        Me.pCarton1.Name = "pCarton1"
        Me.pCarton1.Size = New System.Drawing.Size(469, 146)
        Me.pCarton1.TabIndex = 1
        '
        'txtC1N27
        '
        Me.txtC1N27.BackColor = System.Drawing.Color.White
        Me.txtC1N27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N27.Location = New System.Drawing.Point(416, 97)
        Me.txtC1N27.MaxLength = 2
        Me.txtC1N27.Multiline = True
        Me.txtC1N27.Name = "txtC1N27"
        Me.txtC1N27.ReadOnly = True
        Me.txtC1N27.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N27.TabIndex = 26
        Me.txtC1N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N24
        '
        Me.txtC1N24.BackColor = System.Drawing.Color.White
        Me.txtC1N24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N24.Location = New System.Drawing.Point(364, 97)
        Me.txtC1N24.MaxLength = 2
        Me.txtC1N24.Multiline = True
        Me.txtC1N24.Name = "txtC1N24"
        Me.txtC1N24.ReadOnly = True
        Me.txtC1N24.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N24.TabIndex = 25
        Me.txtC1N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N21
        '
        Me.txtC1N21.BackColor = System.Drawing.Color.White
        Me.txtC1N21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N21.Location = New System.Drawing.Point(312, 97)
        Me.txtC1N21.MaxLength = 2
        Me.txtC1N21.Multiline = True
        Me.txtC1N21.Name = "txtC1N21"
        Me.txtC1N21.ReadOnly = True
        Me.txtC1N21.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N21.TabIndex = 24
        Me.txtC1N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N18
        '
        Me.txtC1N18.BackColor = System.Drawing.Color.White
        Me.txtC1N18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N18.Location = New System.Drawing.Point(260, 97)
        Me.txtC1N18.MaxLength = 2
        Me.txtC1N18.Multiline = True
        Me.txtC1N18.Name = "txtC1N18"
        Me.txtC1N18.ReadOnly = True
        Me.txtC1N18.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N18.TabIndex = 23
        Me.txtC1N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N15
        '
        Me.txtC1N15.BackColor = System.Drawing.Color.White
        Me.txtC1N15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N15.Location = New System.Drawing.Point(208, 97)
        Me.txtC1N15.MaxLength = 2
        Me.txtC1N15.Multiline = True
        Me.txtC1N15.Name = "txtC1N15"
        Me.txtC1N15.ReadOnly = True
        Me.txtC1N15.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N15.TabIndex = 22
        Me.txtC1N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N12
        '
        Me.txtC1N12.BackColor = System.Drawing.Color.White
        Me.txtC1N12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N12.Location = New System.Drawing.Point(156, 97)
        Me.txtC1N12.MaxLength = 2
        Me.txtC1N12.Multiline = True
        Me.txtC1N12.Name = "txtC1N12"
        Me.txtC1N12.ReadOnly = True
        Me.txtC1N12.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N12.TabIndex = 21
        Me.txtC1N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N09
        '
        Me.txtC1N09.BackColor = System.Drawing.Color.White
        Me.txtC1N09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N09.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N09.Location = New System.Drawing.Point(104, 97)
        Me.txtC1N09.MaxLength = 2
        Me.txtC1N09.Multiline = True
        Me.txtC1N09.Name = "txtC1N09"
        Me.txtC1N09.ReadOnly = True
        Me.txtC1N09.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N09.TabIndex = 20
        Me.txtC1N09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N06
        '
        Me.txtC1N06.BackColor = System.Drawing.Color.White
        Me.txtC1N06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N06.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N06.Location = New System.Drawing.Point(52, 97)
        Me.txtC1N06.MaxLength = 2
        Me.txtC1N06.Multiline = True
        Me.txtC1N06.Name = "txtC1N06"
        Me.txtC1N06.ReadOnly = True
        Me.txtC1N06.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N06.TabIndex = 19
        Me.txtC1N06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N03
        '
        Me.txtC1N03.BackColor = System.Drawing.Color.White
        Me.txtC1N03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N03.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N03.Location = New System.Drawing.Point(0, 97)
        Me.txtC1N03.MaxLength = 2
        Me.txtC1N03.Multiline = True
        Me.txtC1N03.Name = "txtC1N03"
        Me.txtC1N03.ReadOnly = True
        Me.txtC1N03.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N03.TabIndex = 18
        Me.txtC1N03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N26
        '
        Me.txtC1N26.BackColor = System.Drawing.Color.White
        Me.txtC1N26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N26.Location = New System.Drawing.Point(416, 49)
        Me.txtC1N26.MaxLength = 2
        Me.txtC1N26.Multiline = True
        Me.txtC1N26.Name = "txtC1N26"
        Me.txtC1N26.ReadOnly = True
        Me.txtC1N26.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N26.TabIndex = 17
        Me.txtC1N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N23
        '
        Me.txtC1N23.BackColor = System.Drawing.Color.White
        Me.txtC1N23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N23.Location = New System.Drawing.Point(364, 49)
        Me.txtC1N23.MaxLength = 2
        Me.txtC1N23.Multiline = True
        Me.txtC1N23.Name = "txtC1N23"
        Me.txtC1N23.ReadOnly = True
        Me.txtC1N23.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N23.TabIndex = 16
        Me.txtC1N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N20
        '
        Me.txtC1N20.BackColor = System.Drawing.Color.White
        Me.txtC1N20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N20.Location = New System.Drawing.Point(312, 49)
        Me.txtC1N20.MaxLength = 2
        Me.txtC1N20.Multiline = True
        Me.txtC1N20.Name = "txtC1N20"
        Me.txtC1N20.ReadOnly = True
        Me.txtC1N20.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N20.TabIndex = 15
        Me.txtC1N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N17
        '
        Me.txtC1N17.BackColor = System.Drawing.Color.White
        Me.txtC1N17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N17.Location = New System.Drawing.Point(260, 49)
        Me.txtC1N17.MaxLength = 2
        Me.txtC1N17.Multiline = True
        Me.txtC1N17.Name = "txtC1N17"
        Me.txtC1N17.ReadOnly = True
        Me.txtC1N17.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N17.TabIndex = 14
        Me.txtC1N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N14
        '
        Me.txtC1N14.BackColor = System.Drawing.Color.White
        Me.txtC1N14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N14.Location = New System.Drawing.Point(208, 49)
        Me.txtC1N14.MaxLength = 2
        Me.txtC1N14.Multiline = True
        Me.txtC1N14.Name = "txtC1N14"
        Me.txtC1N14.ReadOnly = True
        Me.txtC1N14.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N14.TabIndex = 13
        Me.txtC1N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N11
        '
        Me.txtC1N11.BackColor = System.Drawing.Color.White
        Me.txtC1N11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N11.Location = New System.Drawing.Point(156, 49)
        Me.txtC1N11.MaxLength = 2
        Me.txtC1N11.Multiline = True
        Me.txtC1N11.Name = "txtC1N11"
        Me.txtC1N11.ReadOnly = True
        Me.txtC1N11.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N11.TabIndex = 12
        Me.txtC1N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N08
        '
        Me.txtC1N08.BackColor = System.Drawing.Color.White
        Me.txtC1N08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N08.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N08.Location = New System.Drawing.Point(104, 49)
        Me.txtC1N08.MaxLength = 2
        Me.txtC1N08.Multiline = True
        Me.txtC1N08.Name = "txtC1N08"
        Me.txtC1N08.ReadOnly = True
        Me.txtC1N08.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N08.TabIndex = 11
        Me.txtC1N08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N05
        '
        Me.txtC1N05.BackColor = System.Drawing.Color.White
        Me.txtC1N05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N05.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N05.Location = New System.Drawing.Point(52, 49)
        Me.txtC1N05.MaxLength = 2
        Me.txtC1N05.Multiline = True
        Me.txtC1N05.Name = "txtC1N05"
        Me.txtC1N05.ReadOnly = True
        Me.txtC1N05.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N05.TabIndex = 10
        Me.txtC1N05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N02
        '
        Me.txtC1N02.BackColor = System.Drawing.Color.White
        Me.txtC1N02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N02.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N02.Location = New System.Drawing.Point(0, 49)
        Me.txtC1N02.MaxLength = 2
        Me.txtC1N02.Multiline = True
        Me.txtC1N02.Name = "txtC1N02"
        Me.txtC1N02.ReadOnly = True
        Me.txtC1N02.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N02.TabIndex = 9
        Me.txtC1N02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N25
        '
        Me.txtC1N25.BackColor = System.Drawing.Color.White
        Me.txtC1N25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N25.Location = New System.Drawing.Point(416, 1)
        Me.txtC1N25.MaxLength = 2
        Me.txtC1N25.Multiline = True
        Me.txtC1N25.Name = "txtC1N25"
        Me.txtC1N25.ReadOnly = True
        Me.txtC1N25.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N25.TabIndex = 8
        Me.txtC1N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N22
        '
        Me.txtC1N22.BackColor = System.Drawing.Color.White
        Me.txtC1N22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N22.Location = New System.Drawing.Point(364, 1)
        Me.txtC1N22.MaxLength = 2
        Me.txtC1N22.Multiline = True
        Me.txtC1N22.Name = "txtC1N22"
        Me.txtC1N22.ReadOnly = True
        Me.txtC1N22.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N22.TabIndex = 7
        Me.txtC1N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N19
        '
        Me.txtC1N19.BackColor = System.Drawing.Color.White
        Me.txtC1N19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N19.Location = New System.Drawing.Point(312, 1)
        Me.txtC1N19.MaxLength = 2
        Me.txtC1N19.Multiline = True
        Me.txtC1N19.Name = "txtC1N19"
        Me.txtC1N19.ReadOnly = True
        Me.txtC1N19.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N19.TabIndex = 6
        Me.txtC1N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N16
        '
        Me.txtC1N16.BackColor = System.Drawing.Color.White
        Me.txtC1N16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N16.Location = New System.Drawing.Point(260, 1)
        Me.txtC1N16.MaxLength = 2
        Me.txtC1N16.Multiline = True
        Me.txtC1N16.Name = "txtC1N16"
        Me.txtC1N16.ReadOnly = True
        Me.txtC1N16.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N16.TabIndex = 5
        Me.txtC1N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N13
        '
        Me.txtC1N13.BackColor = System.Drawing.Color.White
        Me.txtC1N13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N13.Location = New System.Drawing.Point(208, 1)
        Me.txtC1N13.MaxLength = 2
        Me.txtC1N13.Multiline = True
        Me.txtC1N13.Name = "txtC1N13"
        Me.txtC1N13.ReadOnly = True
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
        Me.txtC1N10.ReadOnly = True
        Me.txtC1N10.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N10.TabIndex = 3
        Me.txtC1N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N07
        '
        Me.txtC1N07.BackColor = System.Drawing.Color.White
        Me.txtC1N07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N07.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N07.Location = New System.Drawing.Point(104, 1)
        Me.txtC1N07.MaxLength = 2
        Me.txtC1N07.Multiline = True
        Me.txtC1N07.Name = "txtC1N07"
        Me.txtC1N07.ReadOnly = True
        Me.txtC1N07.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N07.TabIndex = 2
        Me.txtC1N07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N04
        '
        Me.txtC1N04.BackColor = System.Drawing.Color.White
        Me.txtC1N04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N04.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N04.Location = New System.Drawing.Point(52, 1)
        Me.txtC1N04.MaxLength = 2
        Me.txtC1N04.Multiline = True
        Me.txtC1N04.Name = "txtC1N04"
        Me.txtC1N04.ReadOnly = True
        Me.txtC1N04.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N04.TabIndex = 1
        Me.txtC1N04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1N01
        '
        Me.txtC1N01.BackColor = System.Drawing.Color.White
        Me.txtC1N01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC1N01.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC1N01.Location = New System.Drawing.Point(0, 1)
        Me.txtC1N01.MaxLength = 2
        Me.txtC1N01.Multiline = True
        Me.txtC1N01.Name = "txtC1N01"
        Me.txtC1N01.ReadOnly = True
        Me.txtC1N01.Size = New System.Drawing.Size(53, 49)
        Me.txtC1N01.TabIndex = 1
        Me.txtC1N01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInformacion
        '
        Me.lblInformacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion.ForeColor = System.Drawing.Color.Blue
        Me.lblInformacion.Location = New System.Drawing.Point(8, 17)
        Me.lblInformacion.Name = "lblInformacion"
        Me.lblInformacion.Size = New System.Drawing.Size(464, 28)
        Me.lblInformacion.TabIndex = 2
        Me.lblInformacion.Text = "Cartón de la serie:"
        Me.lblInformacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCerrar
        '
        Me.btnCerrar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerrar.Location = New System.Drawing.Point(204, 203)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(74, 26)
        Me.btnCerrar.TabIndex = 0
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'txtFocus
        '
        Me.txtFocus.Location = New System.Drawing.Point(460, 209)
        Me.txtFocus.Name = "txtFocus"
        Me.txtFocus.Size = New System.Drawing.Size(16, 20)
        Me.txtFocus.TabIndex = 0
        Me.txtFocus.Visible = False
        '
        'frmVerCarton
        '
        Me.AcceptButton = Me.btnCerrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 238)
        Me.Controls.Add(Me.txtFocus)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.lblInformacion)
        Me.Controls.Add(Me.pCarton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmVerCarton"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ver cartón"
        Me.pCarton1.ResumeLayout(False)
        Me.pCarton1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pCarton1 As System.Windows.Forms.Panel
    Friend WithEvents txtC1N27 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N21 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N18 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N15 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N12 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N09 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N06 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N03 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N26 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N23 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N20 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N14 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N11 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N08 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N05 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N02 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N25 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N22 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N19 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N16 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1N01 As System.Windows.Forms.TextBox
    Friend WithEvents lblInformacion As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
End Class
