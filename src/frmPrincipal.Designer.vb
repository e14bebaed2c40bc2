Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.panelBolas = New System.Windows.Forms.Panel
        Me.lblBola90 = New System.Windows.Forms.Label
        Me.ptBola90 = New System.Windows.Forms.PictureBox
        Me.lblBola89 = New System.Windows.Forms.Label
        Me.ptBola89 = New System.Windows.Forms.PictureBox
        Me.lblBola88 = New System.Windows.Forms.Label
        Me.ptBola88 = New System.Windows.Forms.PictureBox
        Me.lblBola87 = New System.Windows.Forms.Label
        Me.ptBola87 = New System.Windows.Forms.PictureBox
        Me.lblBola86 = New System.Windows.Forms.Label
        Me.ptBola86 = New System.Windows.Forms.PictureBox
        Me.lblBola85 = New System.Windows.Forms.Label
        Me.ptBola85 = New System.Windows.Forms.PictureBox
        Me.lblBola84 = New System.Windows.Forms.Label
        Me.ptBola84 = New System.Windows.Forms.PictureBox
        Me.lblBola83 = New System.Windows.Forms.Label
        Me.ptBola83 = New System.Windows.Forms.PictureBox
        Me.lblBola82 = New System.Windows.Forms.Label
        Me.ptBola82 = New System.Windows.Forms.PictureBox
        Me.lblBola81 = New System.Windows.Forms.Label
        Me.ptBola81 = New System.Windows.Forms.PictureBox
        Me.lblBola80 = New System.Windows.Forms.Label
        Me.ptBola80 = New System.Windows.Forms.PictureBox
        Me.lblBola79 = New System.Windows.Forms.Label
        Me.ptBola79 = New System.Windows.Forms.PictureBox
        Me.lblBola78 = New System.Windows.Forms.Label
        Me.ptBola78 = New System.Windows.Forms.PictureBox
        Me.lblBola77 = New System.Windows.Forms.Label
        Me.ptBola77 = New System.Windows.Forms.PictureBox
        Me.lblBola76 = New System.Windows.Forms.Label
        Me.ptBola76 = New System.Windows.Forms.PictureBox
        Me.lblBola75 = New System.Windows.Forms.Label
        Me.ptBola75 = New System.Windows.Forms.PictureBox
        Me.lblBola74 = New System.Windows.Forms.Label
        Me.ptBola74 = New System.Windows.Forms.PictureBox
        Me.lblBola73 = New System.Windows.Forms.Label
        Me.ptBola73 = New System.Windows.Forms.PictureBox
        Me.lblBola72 = New System.Windows.Forms.Label
        Me.ptBola72 = New System.Windows.Forms.PictureBox
        Me.lblBola71 = New System.Windows.Forms.Label
        Me.ptBola71 = New System.Windows.Forms.PictureBox
        Me.lblBola70 = New System.Windows.Forms.Label
        Me.ptBola70 = New System.Windows.Forms.PictureBox
        Me.lblBola69 = New System.Windows.Forms.Label
        Me.ptBola69 = New System.Windows.Forms.PictureBox
        Me.lblBola68 = New System.Windows.Forms.Label
        Me.ptBola68 = New System.Windows.Forms.PictureBox
        Me.lblBola67 = New System.Windows.Forms.Label
        Me.ptBola67 = New System.Windows.Forms.PictureBox
        Me.lblBola66 = New System.Windows.Forms.Label
        Me.ptBola66 = New System.Windows.Forms.PictureBox
        Me.lblBola65 = New System.Windows.Forms.Label
        Me.ptBola65 = New System.Windows.Forms.PictureBox
        Me.lblBola64 = New System.Windows.Forms.Label
        Me.ptBola64 = New System.Windows.Forms.PictureBox
        Me.lblBola63 = New System.Windows.Forms.Label
        Me.ptBola63 = New System.Windows.Forms.PictureBox
        Me.lblBola62 = New System.Windows.Forms.Label
        Me.ptBola62 = New System.Windows.Forms.PictureBox
        Me.lblBola61 = New System.Windows.Forms.Label
        Me.ptBola61 = New System.Windows.Forms.PictureBox
        Me.lblBola60 = New System.Windows.Forms.Label
        Me.ptBola60 = New System.Windows.Forms.PictureBox
        Me.lblBola59 = New System.Windows.Forms.Label
        Me.ptBola59 = New System.Windows.Forms.PictureBox
        Me.lblBola58 = New System.Windows.Forms.Label
        Me.ptBola58 = New System.Windows.Forms.PictureBox
        Me.lblBola57 = New System.Windows.Forms.Label
        Me.ptBola57 = New System.Windows.Forms.PictureBox
        Me.lblBola56 = New System.Windows.Forms.Label
        Me.ptBola56 = New System.Windows.Forms.PictureBox
        Me.lblBola55 = New System.Windows.Forms.Label
        Me.ptBola55 = New System.Windows.Forms.PictureBox
        Me.lblBola54 = New System.Windows.Forms.Label
        Me.ptBola54 = New System.Windows.Forms.PictureBox
        Me.lblBola53 = New System.Windows.Forms.Label
        Me.ptBola53 = New System.Windows.Forms.PictureBox
        Me.lblBola52 = New System.Windows.Forms.Label
        Me.ptBola52 = New System.Windows.Forms.PictureBox
        Me.lblBola51 = New System.Windows.Forms.Label
        Me.ptBola51 = New System.Windows.Forms.PictureBox
        Me.lblBola50 = New System.Windows.Forms.Label
        Me.ptBola50 = New System.Windows.Forms.PictureBox
        Me.lblBola49 = New System.Windows.Forms.Label
        Me.ptBola49 = New System.Windows.Forms.PictureBox
        Me.lblBola48 = New System.Windows.Forms.Label
        Me.ptBola48 = New System.Windows.Forms.PictureBox
        Me.lblBola47 = New System.Windows.Forms.Label
        Me.ptBola47 = New System.Windows.Forms.PictureBox
        Me.lblBola46 = New System.Windows.Forms.Label
        Me.ptBola46 = New System.Windows.Forms.PictureBox
        Me.lblBola45 = New System.Windows.Forms.Label
        Me.ptBola45 = New System.Windows.Forms.PictureBox
        Me.lblBola44 = New System.Windows.Forms.Label
        Me.ptBola44 = New System.Windows.Forms.PictureBox
        Me.lblBola43 = New System.Windows.Forms.Label
        Me.ptBola43 = New System.Windows.Forms.PictureBox
        Me.lblBola42 = New System.Windows.Forms.Label
        Me.ptBola42 = New System.Windows.Forms.PictureBox
        Me.lblBola41 = New System.Windows.Forms.Label
        Me.ptBola41 = New System.Windows.Forms.PictureBox
        Me.lblBola40 = New System.Windows.Forms.Label
        Me.ptBola40 = New System.Windows.Forms.PictureBox
        Me.lblBola39 = New System.Windows.Forms.Label
        Me.ptBola39 = New System.Windows.Forms.PictureBox
        Me.lblBola38 = New System.Windows.Forms.Label
        Me.ptBola38 = New System.Windows.Forms.PictureBox
        Me.lblBola37 = New System.Windows.Forms.Label
        Me.ptBola37 = New System.Windows.Forms.PictureBox
        Me.lblBola36 = New System.Windows.Forms.Label
        Me.ptBola36 = New System.Windows.Forms.PictureBox
        Me.lblBola35 = New System.Windows.Forms.Label
        Me.ptBola35 = New System.Windows.Forms.PictureBox
        Me.lblBola34 = New System.Windows.Forms.Label
        Me.ptBola34 = New System.Windows.Forms.PictureBox
        Me.lblBola33 = New System.Windows.Forms.Label
        Me.ptBola33 = New System.Windows.Forms.PictureBox
        Me.lblBola32 = New System.Windows.Forms.Label
        Me.ptBola32 = New System.Windows.Forms.PictureBox
        Me.lblBola31 = New System.Windows.Forms.Label
        Me.ptBola31 = New System.Windows.Forms.PictureBox
        Me.lblBola30 = New System.Windows.Forms.Label
        Me.ptBola30 = New System.Windows.Forms.PictureBox
        Me.lblBola29 = New System.Windows.Forms.Label
        Me.ptBola29 = New System.Windows.Forms.PictureBox
        Me.lblBola28 = New System.Windows.Forms.Label
        Me.ptBola28 = New System.Windows.Forms.PictureBox
        Me.lblBola27 = New System.Windows.Forms.Label
        Me.ptBola27 = New System.Windows.Forms.PictureBox
        Me.lblBola26 = New System.Windows.Forms.Label
        Me.ptBola26 = New System.Windows.Forms.PictureBox
        Me.lblBola25 = New System.Windows.Forms.Label
        Me.ptBola25 = New System.Windows.Forms.PictureBox
        Me.lblBola24 = New System.Windows.Forms.Label
        Me.ptBola24 = New System.Windows.Forms.PictureBox
        Me.lblBola23 = New System.Windows.Forms.Label
        Me.ptBola23 = New System.Windows.Forms.PictureBox
        Me.lblBola22 = New System.Windows.Forms.Label
        Me.ptBola22 = New System.Windows.Forms.PictureBox
        Me.lblBola21 = New System.Windows.Forms.Label
        Me.ptBola21 = New System.Windows.Forms.PictureBox
        Me.lblBola20 = New System.Windows.Forms.Label
        Me.ptBola20 = New System.Windows.Forms.PictureBox
        Me.lblBola19 = New System.Windows.Forms.Label
        Me.ptBola19 = New System.Windows.Forms.PictureBox
        Me.lblBola18 = New System.Windows.Forms.Label
        Me.ptBola18 = New System.Windows.Forms.PictureBox
        Me.lblBola17 = New System.Windows.Forms.Label
        Me.ptBola17 = New System.Windows.Forms.PictureBox
        Me.lblBola16 = New System.Windows.Forms.Label
        Me.ptBola16 = New System.Windows.Forms.PictureBox
        Me.lblBola15 = New System.Windows.Forms.Label
        Me.ptBola15 = New System.Windows.Forms.PictureBox
        Me.lblBola14 = New System.Windows.Forms.Label
        Me.ptBola14 = New System.Windows.Forms.PictureBox
        Me.lblBola13 = New System.Windows.Forms.Label
        Me.ptBola13 = New System.Windows.Forms.PictureBox
        Me.lblBola12 = New System.Windows.Forms.Label
        Me.ptBola12 = New System.Windows.Forms.PictureBox
        Me.lblBola11 = New System.Windows.Forms.Label
        Me.ptBola11 = New System.Windows.Forms.PictureBox
        Me.lblBola10 = New System.Windows.Forms.Label
        Me.ptBola10 = New System.Windows.Forms.PictureBox
        Me.lblBola9 = New System.Windows.Forms.Label
        Me.ptBola9 = New System.Windows.Forms.PictureBox
        Me.lblBola8 = New System.Windows.Forms.Label
        Me.ptBola8 = New System.Windows.Forms.PictureBox
        Me.lblBola7 = New System.Windows.Forms.Label
        Me.ptBola7 = New System.Windows.Forms.PictureBox
        Me.lblBola6 = New System.Windows.Forms.Label
        Me.ptBola6 = New System.Windows.Forms.PictureBox
        Me.lblBola5 = New System.Windows.Forms.Label
        Me.ptBola5 = New System.Windows.Forms.PictureBox
        Me.lblBola4 = New System.Windows.Forms.Label
        Me.ptBola4 = New System.Windows.Forms.PictureBox
        Me.lblBola3 = New System.Windows.Forms.Label
        Me.ptBola3 = New System.Windows.Forms.PictureBox
        Me.lblBola2 = New System.Windows.Forms.Label
        Me.ptBola2 = New System.Windows.Forms.PictureBox
        Me.lblBola1 = New System.Windows.Forms.Label
        Me.ptBola1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnEstablecerLicencia = New System.Windows.Forms.Button
        Me.btnComprobacionManual = New System.Windows.Forms.Button
        Me.btnDinero = New System.Windows.Forms.Button
        Me.btnBingo = New System.Windows.Forms.Button
        Me.btnLinea = New System.Windows.Forms.Button
        Me.btnCartonesSerie = New System.Windows.Forms.Button
        Me.btnAyuda = New System.Windows.Forms.Button
        Me.btnAcercaDe = New System.Windows.Forms.Button
        Me.btnLicencia = New System.Windows.Forms.Button
        Me.btnConfiguracion = New System.Windows.Forms.Button
        Me.btnCartones = New System.Windows.Forms.Button
        Me.btnPausa = New System.Windows.Forms.Button
        Me.btnNuevoSorteo = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPausa = New System.Windows.Forms.Label
        Me.pcSorteando = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblBolaSorteada = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblBolasExtraidas = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.lblBolaAnterior = New System.Windows.Forms.Label
        Me.pcBolaAnterior = New System.Windows.Forms.PictureBox
        Me.pcBolaSorteada = New System.Windows.Forms.PictureBox
        Me.tTiempoEntreBolas = New System.Windows.Forms.Timer(Me.components)
        Me.imgIconos = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.panelBolas.SuspendLayout()
        CType(Me.ptBola90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptBola1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pcSorteando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcBolaAnterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcBolaSorteada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.InitialImage = CType(resources.GetObject("PictureBox20.InitialImage"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(17, 6)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 46
        Me.PictureBox20.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(25, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 34)
        Me.Label20.TabIndex = 205
        Me.Label20.Text = "50"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(99, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 34)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "50"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(91, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 206
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(173, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 34)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "50"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(165, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 208
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(247, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 34)
        Me.Label3.TabIndex = 211
        Me.Label3.Text = "50"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(239, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 210
        Me.PictureBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(321, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 34)
        Me.Label4.TabIndex = 213
        Me.Label4.Text = "50"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(313, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 212
        Me.PictureBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(691, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 34)
        Me.Label5.TabIndex = 223
        Me.Label5.Text = "50"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = CType(resources.GetObject("PictureBox5.InitialImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(683, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 222
        Me.PictureBox5.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(617, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 34)
        Me.Label6.TabIndex = 221
        Me.Label6.Text = "50"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = CType(resources.GetObject("PictureBox6.InitialImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(609, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 220
        Me.PictureBox6.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(543, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 34)
        Me.Label7.TabIndex = 219
        Me.Label7.Text = "50"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(535, 6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 218
        Me.PictureBox7.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Red
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(469, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 34)
        Me.Label8.TabIndex = 217
        Me.Label8.Text = "50"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.InitialImage = CType(resources.GetObject("PictureBox8.InitialImage"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(461, 6)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 216
        Me.PictureBox8.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Red
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(395, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 34)
        Me.Label9.TabIndex = 215
        Me.Label9.Text = "50"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.InitialImage = CType(resources.GetObject("PictureBox9.InitialImage"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(387, 6)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(68, 69)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 214
        Me.PictureBox9.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.panelBolas)
        Me.SplitContainer1.Panel1MinSize = 750
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2MinSize = 10
        Me.SplitContainer1.Size = New System.Drawing.Size(969, 754)
        Me.SplitContainer1.SplitterDistance = 763
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 404
        '
        'panelBolas
        '
        Me.panelBolas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.panelBolas.Controls.Add(Me.lblBola90)
        Me.panelBolas.Controls.Add(Me.ptBola90)
        Me.panelBolas.Controls.Add(Me.lblBola89)
        Me.panelBolas.Controls.Add(Me.ptBola89)
        Me.panelBolas.Controls.Add(Me.lblBola88)
        Me.panelBolas.Controls.Add(Me.ptBola88)
        Me.panelBolas.Controls.Add(Me.lblBola87)
        Me.panelBolas.Controls.Add(Me.ptBola87)
        Me.panelBolas.Controls.Add(Me.lblBola86)
        Me.panelBolas.Controls.Add(Me.ptBola86)
        Me.panelBolas.Controls.Add(Me.lblBola85)
        Me.panelBolas.Controls.Add(Me.ptBola85)
        Me.panelBolas.Controls.Add(Me.lblBola84)
        Me.panelBolas.Controls.Add(Me.ptBola84)
        Me.panelBolas.Controls.Add(Me.lblBola83)
        Me.panelBolas.Controls.Add(Me.ptBola83)
        Me.panelBolas.Controls.Add(Me.lblBola82)
        Me.panelBolas.Controls.Add(Me.ptBola82)
        Me.panelBolas.Controls.Add(Me.lblBola81)
        Me.panelBolas.Controls.Add(Me.ptBola81)
        Me.panelBolas.Controls.Add(Me.lblBola80)
        Me.panelBolas.Controls.Add(Me.ptBola80)
        Me.panelBolas.Controls.Add(Me.lblBola79)
        Me.panelBolas.Controls.Add(Me.ptBola79)
        Me.panelBolas.Controls.Add(Me.lblBola78)
        Me.panelBolas.Controls.Add(Me.ptBola78)
        Me.panelBolas.Controls.Add(Me.lblBola77)
        Me.panelBolas.Controls.Add(Me.ptBola77)
        Me.panelBolas.Controls.Add(Me.lblBola76)
        Me.panelBolas.Controls.Add(Me.ptBola76)
        Me.panelBolas.Controls.Add(Me.lblBola75)
        Me.panelBolas.Controls.Add(Me.ptBola75)
        Me.panelBolas.Controls.Add(Me.lblBola74)
        Me.panelBolas.Controls.Add(Me.ptBola74)
        Me.panelBolas.Controls.Add(Me.lblBola73)
        Me.panelBolas.Controls.Add(Me.ptBola73)
        Me.panelBolas.Controls.Add(Me.lblBola72)
        Me.panelBolas.Controls.Add(Me.ptBola72)
        Me.panelBolas.Controls.Add(Me.lblBola71)
        Me.panelBolas.Controls.Add(Me.ptBola71)
        Me.panelBolas.Controls.Add(Me.lblBola70)
        Me.panelBolas.Controls.Add(Me.ptBola70)
        Me.panelBolas.Controls.Add(Me.lblBola69)
        Me.panelBolas.Controls.Add(Me.ptBola69)
        Me.panelBolas.Controls.Add(Me.lblBola68)
        Me.panelBolas.Controls.Add(Me.ptBola68)
        Me.panelBolas.Controls.Add(Me.lblBola67)
        Me.panelBolas.Controls.Add(Me.ptBola67)
        Me.panelBolas.Controls.Add(Me.lblBola66)
        Me.panelBolas.Controls.Add(Me.ptBola66)
        Me.panelBolas.Controls.Add(Me.lblBola65)
        Me.panelBolas.Controls.Add(Me.ptBola65)
        Me.panelBolas.Controls.Add(Me.lblBola64)
        Me.panelBolas.Controls.Add(Me.ptBola64)
        Me.panelBolas.Controls.Add(Me.lblBola63)
        Me.panelBolas.Controls.Add(Me.ptBola63)
        Me.panelBolas.Controls.Add(Me.lblBola62)
        Me.panelBolas.Controls.Add(Me.ptBola62)
        Me.panelBolas.Controls.Add(Me.lblBola61)
        Me.panelBolas.Controls.Add(Me.ptBola61)
        Me.panelBolas.Controls.Add(Me.lblBola60)
        Me.panelBolas.Controls.Add(Me.ptBola60)
        Me.panelBolas.Controls.Add(Me.lblBola59)
        Me.panelBolas.Controls.Add(Me.ptBola59)
        Me.panelBolas.Controls.Add(Me.lblBola58)
        Me.panelBolas.Controls.Add(Me.ptBola58)
        Me.panelBolas.Controls.Add(Me.lblBola57)
        Me.panelBolas.Controls.Add(Me.ptBola57)
        Me.panelBolas.Controls.Add(Me.lblBola56)
        Me.panelBolas.Controls.Add(Me.ptBola56)
        Me.panelBolas.Controls.Add(Me.lblBola55)
        Me.panelBolas.Controls.Add(Me.ptBola55)
        Me.panelBolas.Controls.Add(Me.lblBola54)
        Me.panelBolas.Controls.Add(Me.ptBola54)
        Me.panelBolas.Controls.Add(Me.lblBola53)
        Me.panelBolas.Controls.Add(Me.ptBola53)
        Me.panelBolas.Controls.Add(Me.lblBola52)
        Me.panelBolas.Controls.Add(Me.ptBola52)
        Me.panelBolas.Controls.Add(Me.lblBola51)
        Me.panelBolas.Controls.Add(Me.ptBola51)
        Me.panelBolas.Controls.Add(Me.lblBola50)
        Me.panelBolas.Controls.Add(Me.ptBola50)
        Me.panelBolas.Controls.Add(Me.lblBola49)
        Me.panelBolas.Controls.Add(Me.ptBola49)
        Me.panelBolas.Controls.Add(Me.lblBola48)
        Me.panelBolas.Controls.Add(Me.ptBola48)
        Me.panelBolas.Controls.Add(Me.lblBola47)
        Me.panelBolas.Controls.Add(Me.ptBola47)
        Me.panelBolas.Controls.Add(Me.lblBola46)
        Me.panelBolas.Controls.Add(Me.ptBola46)
        Me.panelBolas.Controls.Add(Me.lblBola45)
        Me.panelBolas.Controls.Add(Me.ptBola45)
        Me.panelBolas.Controls.Add(Me.lblBola44)
        Me.panelBolas.Controls.Add(Me.ptBola44)
        Me.panelBolas.Controls.Add(Me.lblBola43)
        Me.panelBolas.Controls.Add(Me.ptBola43)
        Me.panelBolas.Controls.Add(Me.lblBola42)
        Me.panelBolas.Controls.Add(Me.ptBola42)
        Me.panelBolas.Controls.Add(Me.lblBola41)
        Me.panelBolas.Controls.Add(Me.ptBola41)
        Me.panelBolas.Controls.Add(Me.lblBola40)
        Me.panelBolas.Controls.Add(Me.ptBola40)
        Me.panelBolas.Controls.Add(Me.lblBola39)
        Me.panelBolas.Controls.Add(Me.ptBola39)
        Me.panelBolas.Controls.Add(Me.lblBola38)
        Me.panelBolas.Controls.Add(Me.ptBola38)
        Me.panelBolas.Controls.Add(Me.lblBola37)
        Me.panelBolas.Controls.Add(Me.ptBola37)
        Me.panelBolas.Controls.Add(Me.lblBola36)
        Me.panelBolas.Controls.Add(Me.ptBola36)
        Me.panelBolas.Controls.Add(Me.lblBola35)
        Me.panelBolas.Controls.Add(Me.ptBola35)
        Me.panelBolas.Controls.Add(Me.lblBola34)
        Me.panelBolas.Controls.Add(Me.ptBola34)
        Me.panelBolas.Controls.Add(Me.lblBola33)
        Me.panelBolas.Controls.Add(Me.ptBola33)
        Me.panelBolas.Controls.Add(Me.lblBola32)
        Me.panelBolas.Controls.Add(Me.ptBola32)
        Me.panelBolas.Controls.Add(Me.lblBola31)
        Me.panelBolas.Controls.Add(Me.ptBola31)
        Me.panelBolas.Controls.Add(Me.lblBola30)
        Me.panelBolas.Controls.Add(Me.ptBola30)
        Me.panelBolas.Controls.Add(Me.lblBola29)
        Me.panelBolas.Controls.Add(Me.ptBola29)
        Me.panelBolas.Controls.Add(Me.lblBola28)
        Me.panelBolas.Controls.Add(Me.ptBola28)
        Me.panelBolas.Controls.Add(Me.lblBola27)
        Me.panelBolas.Controls.Add(Me.ptBola27)
        Me.panelBolas.Controls.Add(Me.lblBola26)
        Me.panelBolas.Controls.Add(Me.ptBola26)
        Me.panelBolas.Controls.Add(Me.lblBola25)
        Me.panelBolas.Controls.Add(Me.ptBola25)
        Me.panelBolas.Controls.Add(Me.lblBola24)
        Me.panelBolas.Controls.Add(Me.ptBola24)
        Me.panelBolas.Controls.Add(Me.lblBola23)
        Me.panelBolas.Controls.Add(Me.ptBola23)
        Me.panelBolas.Controls.Add(Me.lblBola22)
        Me.panelBolas.Controls.Add(Me.ptBola22)
        Me.panelBolas.Controls.Add(Me.lblBola21)
        Me.panelBolas.Controls.Add(Me.ptBola21)
        Me.panelBolas.Controls.Add(Me.lblBola20)
        Me.panelBolas.Controls.Add(Me.ptBola20)
        Me.panelBolas.Controls.Add(Me.lblBola19)
        Me.panelBolas.Controls.Add(Me.ptBola19)
        Me.panelBolas.Controls.Add(Me.lblBola18)
        Me.panelBolas.Controls.Add(Me.ptBola18)
        Me.panelBolas.Controls.Add(Me.lblBola17)
        Me.panelBolas.Controls.Add(Me.ptBola17)
        Me.panelBolas.Controls.Add(Me.lblBola16)
        Me.panelBolas.Controls.Add(Me.ptBola16)
        Me.panelBolas.Controls.Add(Me.lblBola15)
        Me.panelBolas.Controls.Add(Me.ptBola15)
        Me.panelBolas.Controls.Add(Me.lblBola14)
        Me.panelBolas.Controls.Add(Me.ptBola14)
        Me.panelBolas.Controls.Add(Me.lblBola13)
        Me.panelBolas.Controls.Add(Me.ptBola13)
        Me.panelBolas.Controls.Add(Me.lblBola12)
        Me.panelBolas.Controls.Add(Me.ptBola12)
        Me.panelBolas.Controls.Add(Me.lblBola11)
        Me.panelBolas.Controls.Add(Me.ptBola11)
        Me.panelBolas.Controls.Add(Me.lblBola10)
        Me.panelBolas.Controls.Add(Me.ptBola10)
        Me.panelBolas.Controls.Add(Me.lblBola9)
        Me.panelBolas.Controls.Add(Me.ptBola9)
        Me.panelBolas.Controls.Add(Me.lblBola8)
        Me.panelBolas.Controls.Add(Me.ptBola8)
        Me.panelBolas.Controls.Add(Me.lblBola7)
        Me.panelBolas.Controls.Add(Me.ptBola7)
        Me.panelBolas.Controls.Add(Me.lblBola6)
        Me.panelBolas.Controls.Add(Me.ptBola6)
        Me.panelBolas.Controls.Add(Me.lblBola5)
        Me.panelBolas.Controls.Add(Me.ptBola5)
        Me.panelBolas.Controls.Add(Me.lblBola4)
        Me.panelBolas.Controls.Add(Me.ptBola4)
        Me.panelBolas.Controls.Add(Me.lblBola3)
        Me.panelBolas.Controls.Add(Me.ptBola3)
        Me.panelBolas.Controls.Add(Me.lblBola2)
        Me.panelBolas.Controls.Add(Me.ptBola2)
        Me.panelBolas.Controls.Add(Me.lblBola1)
        Me.panelBolas.Controls.Add(Me.ptBola1)
        Me.panelBolas.Location = New System.Drawing.Point(9, 39)
        Me.panelBolas.Name = "panelBolas"
        Me.panelBolas.Size = New System.Drawing.Size(742, 675)
        Me.panelBolas.TabIndex = 0
        '
        'lblBola90
        '
        Me.lblBola90.BackColor = System.Drawing.Color.Red
        Me.lblBola90.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola90.ForeColor = System.Drawing.Color.White
        Me.lblBola90.Location = New System.Drawing.Point(677, 620)
        Me.lblBola90.Name = "lblBola90"
        Me.lblBola90.Size = New System.Drawing.Size(53, 34)
        Me.lblBola90.TabIndex = 763
        Me.lblBola90.Text = "90"
        Me.lblBola90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola90
        '
        Me.ptBola90.BackColor = System.Drawing.Color.Transparent
        Me.ptBola90.Image = CType(resources.GetObject("ptBola90.Image"), System.Drawing.Image)
        Me.ptBola90.InitialImage = CType(resources.GetObject("ptBola90.InitialImage"), System.Drawing.Image)
        Me.ptBola90.Location = New System.Drawing.Point(669, 602)
        Me.ptBola90.Name = "ptBola90"
        Me.ptBola90.Size = New System.Drawing.Size(68, 69)
        Me.ptBola90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola90.TabIndex = 762
        Me.ptBola90.TabStop = False
        '
        'lblBola89
        '
        Me.lblBola89.BackColor = System.Drawing.Color.Red
        Me.lblBola89.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola89.ForeColor = System.Drawing.Color.White
        Me.lblBola89.Location = New System.Drawing.Point(603, 620)
        Me.lblBola89.Name = "lblBola89"
        Me.lblBola89.Size = New System.Drawing.Size(53, 34)
        Me.lblBola89.TabIndex = 761
        Me.lblBola89.Text = "89"
        Me.lblBola89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola89
        '
        Me.ptBola89.BackColor = System.Drawing.Color.Transparent
        Me.ptBola89.Image = CType(resources.GetObject("ptBola89.Image"), System.Drawing.Image)
        Me.ptBola89.InitialImage = CType(resources.GetObject("ptBola89.InitialImage"), System.Drawing.Image)
        Me.ptBola89.Location = New System.Drawing.Point(595, 602)
        Me.ptBola89.Name = "ptBola89"
        Me.ptBola89.Size = New System.Drawing.Size(68, 69)
        Me.ptBola89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola89.TabIndex = 760
        Me.ptBola89.TabStop = False
        '
        'lblBola88
        '
        Me.lblBola88.BackColor = System.Drawing.Color.Red
        Me.lblBola88.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola88.ForeColor = System.Drawing.Color.White
        Me.lblBola88.Location = New System.Drawing.Point(529, 620)
        Me.lblBola88.Name = "lblBola88"
        Me.lblBola88.Size = New System.Drawing.Size(53, 34)
        Me.lblBola88.TabIndex = 759
        Me.lblBola88.Text = "88"
        Me.lblBola88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola88
        '
        Me.ptBola88.BackColor = System.Drawing.Color.Transparent
        Me.ptBola88.Image = CType(resources.GetObject("ptBola88.Image"), System.Drawing.Image)
        Me.ptBola88.InitialImage = CType(resources.GetObject("ptBola88.InitialImage"), System.Drawing.Image)
        Me.ptBola88.Location = New System.Drawing.Point(521, 602)
        Me.ptBola88.Name = "ptBola88"
        Me.ptBola88.Size = New System.Drawing.Size(68, 69)
        Me.ptBola88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola88.TabIndex = 758
        Me.ptBola88.TabStop = False
        '
        'lblBola87
        '
        Me.lblBola87.BackColor = System.Drawing.Color.Red
        Me.lblBola87.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola87.ForeColor = System.Drawing.Color.White
        Me.lblBola87.Location = New System.Drawing.Point(455, 620)
        Me.lblBola87.Name = "lblBola87"
        Me.lblBola87.Size = New System.Drawing.Size(53, 34)
        Me.lblBola87.TabIndex = 757
        Me.lblBola87.Text = "87"
        Me.lblBola87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola87
        '
        Me.ptBola87.BackColor = System.Drawing.Color.Transparent
        Me.ptBola87.Image = CType(resources.GetObject("ptBola87.Image"), System.Drawing.Image)
        Me.ptBola87.InitialImage = CType(resources.GetObject("ptBola87.InitialImage"), System.Drawing.Image)
        Me.ptBola87.Location = New System.Drawing.Point(447, 602)
        Me.ptBola87.Name = "ptBola87"
        Me.ptBola87.Size = New System.Drawing.Size(68, 69)
        Me.ptBola87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola87.TabIndex = 756
        Me.ptBola87.TabStop = False
        '
        'lblBola86
        '
        Me.lblBola86.BackColor = System.Drawing.Color.Red
        Me.lblBola86.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola86.ForeColor = System.Drawing.Color.White
        Me.lblBola86.Location = New System.Drawing.Point(381, 620)
        Me.lblBola86.Name = "lblBola86"
        Me.lblBola86.Size = New System.Drawing.Size(53, 34)
        Me.lblBola86.TabIndex = 755
        Me.lblBola86.Text = "86"
        Me.lblBola86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola86
        '
        Me.ptBola86.BackColor = System.Drawing.Color.Transparent
        Me.ptBola86.Image = CType(resources.GetObject("ptBola86.Image"), System.Drawing.Image)
        Me.ptBola86.InitialImage = CType(resources.GetObject("ptBola86.InitialImage"), System.Drawing.Image)
        Me.ptBola86.Location = New System.Drawing.Point(373, 602)
        Me.ptBola86.Name = "ptBola86"
        Me.ptBola86.Size = New System.Drawing.Size(68, 69)
        Me.ptBola86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola86.TabIndex = 754
        Me.ptBola86.TabStop = False
        '
        'lblBola85
        '
        Me.lblBola85.BackColor = System.Drawing.Color.Red
        Me.lblBola85.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola85.ForeColor = System.Drawing.Color.White
        Me.lblBola85.Location = New System.Drawing.Point(307, 620)
        Me.lblBola85.Name = "lblBola85"
        Me.lblBola85.Size = New System.Drawing.Size(53, 34)
        Me.lblBola85.TabIndex = 753
        Me.lblBola85.Text = "85"
        Me.lblBola85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola85
        '
        Me.ptBola85.BackColor = System.Drawing.Color.Transparent
        Me.ptBola85.Image = CType(resources.GetObject("ptBola85.Image"), System.Drawing.Image)
        Me.ptBola85.InitialImage = CType(resources.GetObject("ptBola85.InitialImage"), System.Drawing.Image)
        Me.ptBola85.Location = New System.Drawing.Point(299, 602)
        Me.ptBola85.Name = "ptBola85"
        Me.ptBola85.Size = New System.Drawing.Size(68, 69)
        Me.ptBola85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola85.TabIndex = 752
        Me.ptBola85.TabStop = False
        '
        'lblBola84
        '
        Me.lblBola84.BackColor = System.Drawing.Color.Red
        Me.lblBola84.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola84.ForeColor = System.Drawing.Color.White
        Me.lblBola84.Location = New System.Drawing.Point(233, 620)
        Me.lblBola84.Name = "lblBola84"
        Me.lblBola84.Size = New System.Drawing.Size(53, 34)
        Me.lblBola84.TabIndex = 751
        Me.lblBola84.Text = "84"
        Me.lblBola84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola84
        '
        Me.ptBola84.BackColor = System.Drawing.Color.Transparent
        Me.ptBola84.Image = CType(resources.GetObject("ptBola84.Image"), System.Drawing.Image)
        Me.ptBola84.InitialImage = CType(resources.GetObject("ptBola84.InitialImage"), System.Drawing.Image)
        Me.ptBola84.Location = New System.Drawing.Point(225, 602)
        Me.ptBola84.Name = "ptBola84"
        Me.ptBola84.Size = New System.Drawing.Size(68, 69)
        Me.ptBola84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola84.TabIndex = 750
        Me.ptBola84.TabStop = False
        '
        'lblBola83
        '
        Me.lblBola83.BackColor = System.Drawing.Color.Red
        Me.lblBola83.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola83.ForeColor = System.Drawing.Color.White
        Me.lblBola83.Location = New System.Drawing.Point(159, 620)
        Me.lblBola83.Name = "lblBola83"
        Me.lblBola83.Size = New System.Drawing.Size(53, 34)
        Me.lblBola83.TabIndex = 749
        Me.lblBola83.Text = "83"
        Me.lblBola83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola83
        '
        Me.ptBola83.BackColor = System.Drawing.Color.Transparent
        Me.ptBola83.Image = CType(resources.GetObject("ptBola83.Image"), System.Drawing.Image)
        Me.ptBola83.InitialImage = CType(resources.GetObject("ptBola83.InitialImage"), System.Drawing.Image)
        Me.ptBola83.Location = New System.Drawing.Point(151, 602)
        Me.ptBola83.Name = "ptBola83"
        Me.ptBola83.Size = New System.Drawing.Size(68, 69)
        Me.ptBola83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola83.TabIndex = 748
        Me.ptBola83.TabStop = False
        '
        'lblBola82
        '
        Me.lblBola82.BackColor = System.Drawing.Color.Red
        Me.lblBola82.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola82.ForeColor = System.Drawing.Color.White
        Me.lblBola82.Location = New System.Drawing.Point(85, 620)
        Me.lblBola82.Name = "lblBola82"
        Me.lblBola82.Size = New System.Drawing.Size(53, 34)
        Me.lblBola82.TabIndex = 747
        Me.lblBola82.Text = "82"
        Me.lblBola82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola82
        '
        Me.ptBola82.BackColor = System.Drawing.Color.Transparent
        Me.ptBola82.Image = CType(resources.GetObject("ptBola82.Image"), System.Drawing.Image)
        Me.ptBola82.InitialImage = CType(resources.GetObject("ptBola82.InitialImage"), System.Drawing.Image)
        Me.ptBola82.Location = New System.Drawing.Point(77, 602)
        Me.ptBola82.Name = "ptBola82"
        Me.ptBola82.Size = New System.Drawing.Size(68, 69)
        Me.ptBola82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola82.TabIndex = 746
        Me.ptBola82.TabStop = False
        '
        'lblBola81
        '
        Me.lblBola81.BackColor = System.Drawing.Color.Red
        Me.lblBola81.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola81.ForeColor = System.Drawing.Color.White
        Me.lblBola81.Location = New System.Drawing.Point(11, 620)
        Me.lblBola81.Name = "lblBola81"
        Me.lblBola81.Size = New System.Drawing.Size(53, 34)
        Me.lblBola81.TabIndex = 745
        Me.lblBola81.Text = "81"
        Me.lblBola81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola81
        '
        Me.ptBola81.BackColor = System.Drawing.Color.Transparent
        Me.ptBola81.Image = CType(resources.GetObject("ptBola81.Image"), System.Drawing.Image)
        Me.ptBola81.InitialImage = CType(resources.GetObject("ptBola81.InitialImage"), System.Drawing.Image)
        Me.ptBola81.Location = New System.Drawing.Point(3, 602)
        Me.ptBola81.Name = "ptBola81"
        Me.ptBola81.Size = New System.Drawing.Size(68, 69)
        Me.ptBola81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola81.TabIndex = 744
        Me.ptBola81.TabStop = False
        '
        'lblBola80
        '
        Me.lblBola80.BackColor = System.Drawing.Color.Red
        Me.lblBola80.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola80.ForeColor = System.Drawing.Color.White
        Me.lblBola80.Location = New System.Drawing.Point(677, 545)
        Me.lblBola80.Name = "lblBola80"
        Me.lblBola80.Size = New System.Drawing.Size(53, 34)
        Me.lblBola80.TabIndex = 743
        Me.lblBola80.Text = "80"
        Me.lblBola80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola80
        '
        Me.ptBola80.BackColor = System.Drawing.Color.Transparent
        Me.ptBola80.Image = CType(resources.GetObject("ptBola80.Image"), System.Drawing.Image)
        Me.ptBola80.InitialImage = CType(resources.GetObject("ptBola80.InitialImage"), System.Drawing.Image)
        Me.ptBola80.Location = New System.Drawing.Point(669, 527)
        Me.ptBola80.Name = "ptBola80"
        Me.ptBola80.Size = New System.Drawing.Size(68, 69)
        Me.ptBola80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola80.TabIndex = 742
        Me.ptBola80.TabStop = False
        '
        'lblBola79
        '
        Me.lblBola79.BackColor = System.Drawing.Color.Red
        Me.lblBola79.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola79.ForeColor = System.Drawing.Color.White
        Me.lblBola79.Location = New System.Drawing.Point(603, 545)
        Me.lblBola79.Name = "lblBola79"
        Me.lblBola79.Size = New System.Drawing.Size(53, 34)
        Me.lblBola79.TabIndex = 741
        Me.lblBola79.Text = "79"
        Me.lblBola79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola79
        '
        Me.ptBola79.BackColor = System.Drawing.Color.Transparent
        Me.ptBola79.Image = CType(resources.GetObject("ptBola79.Image"), System.Drawing.Image)
        Me.ptBola79.InitialImage = CType(resources.GetObject("ptBola79.InitialImage"), System.Drawing.Image)
        Me.ptBola79.Location = New System.Drawing.Point(595, 527)
        Me.ptBola79.Name = "ptBola79"
        Me.ptBola79.Size = New System.Drawing.Size(68, 69)
        Me.ptBola79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola79.TabIndex = 740
        Me.ptBola79.TabStop = False
        '
        'lblBola78
        '
        Me.lblBola78.BackColor = System.Drawing.Color.Red
        Me.lblBola78.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola78.ForeColor = System.Drawing.Color.White
        Me.lblBola78.Location = New System.Drawing.Point(529, 545)
        Me.lblBola78.Name = "lblBola78"
        Me.lblBola78.Size = New System.Drawing.Size(53, 34)
        Me.lblBola78.TabIndex = 739
        Me.lblBola78.Text = "78"
        Me.lblBola78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola78
        '
        Me.ptBola78.BackColor = System.Drawing.Color.Transparent
        Me.ptBola78.Image = CType(resources.GetObject("ptBola78.Image"), System.Drawing.Image)
        Me.ptBola78.InitialImage = CType(resources.GetObject("ptBola78.InitialImage"), System.Drawing.Image)
        Me.ptBola78.Location = New System.Drawing.Point(521, 527)
        Me.ptBola78.Name = "ptBola78"
        Me.ptBola78.Size = New System.Drawing.Size(68, 69)
        Me.ptBola78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola78.TabIndex = 738
        Me.ptBola78.TabStop = False
        '
        'lblBola77
        '
        Me.lblBola77.BackColor = System.Drawing.Color.Red
        Me.lblBola77.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola77.ForeColor = System.Drawing.Color.White
        Me.lblBola77.Location = New System.Drawing.Point(455, 545)
        Me.lblBola77.Name = "lblBola77"
        Me.lblBola77.Size = New System.Drawing.Size(53, 34)
        Me.lblBola77.TabIndex = 737
        Me.lblBola77.Text = "77"
        Me.lblBola77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola77
        '
        Me.ptBola77.BackColor = System.Drawing.Color.Transparent
        Me.ptBola77.Image = CType(resources.GetObject("ptBola77.Image"), System.Drawing.Image)
        Me.ptBola77.InitialImage = CType(resources.GetObject("ptBola77.InitialImage"), System.Drawing.Image)
        Me.ptBola77.Location = New System.Drawing.Point(447, 527)
        Me.ptBola77.Name = "ptBola77"
        Me.ptBola77.Size = New System.Drawing.Size(68, 69)
        Me.ptBola77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola77.TabIndex = 736
        Me.ptBola77.TabStop = False
        '
        'lblBola76
        '
        Me.lblBola76.BackColor = System.Drawing.Color.Red
        Me.lblBola76.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola76.ForeColor = System.Drawing.Color.White
        Me.lblBola76.Location = New System.Drawing.Point(381, 545)
        Me.lblBola76.Name = "lblBola76"
        Me.lblBola76.Size = New System.Drawing.Size(53, 34)
        Me.lblBola76.TabIndex = 735
        Me.lblBola76.Text = "76"
        Me.lblBola76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola76
        '
        Me.ptBola76.BackColor = System.Drawing.Color.Transparent
        Me.ptBola76.Image = CType(resources.GetObject("ptBola76.Image"), System.Drawing.Image)
        Me.ptBola76.InitialImage = CType(resources.GetObject("ptBola76.InitialImage"), System.Drawing.Image)
        Me.ptBola76.Location = New System.Drawing.Point(373, 527)
        Me.ptBola76.Name = "ptBola76"
        Me.ptBola76.Size = New System.Drawing.Size(68, 69)
        Me.ptBola76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola76.TabIndex = 734
        Me.ptBola76.TabStop = False
        '
        'lblBola75
        '
        Me.lblBola75.BackColor = System.Drawing.Color.Red
        Me.lblBola75.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola75.ForeColor = System.Drawing.Color.White
        Me.lblBola75.Location = New System.Drawing.Point(307, 545)
        Me.lblBola75.Name = "lblBola75"
        Me.lblBola75.Size = New System.Drawing.Size(53, 34)
        Me.lblBola75.TabIndex = 733
        Me.lblBola75.Text = "75"
        Me.lblBola75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola75
        '
        Me.ptBola75.BackColor = System.Drawing.Color.Transparent
        Me.ptBola75.Image = CType(resources.GetObject("ptBola75.Image"), System.Drawing.Image)
        Me.ptBola75.InitialImage = CType(resources.GetObject("ptBola75.InitialImage"), System.Drawing.Image)
        Me.ptBola75.Location = New System.Drawing.Point(299, 527)
        Me.ptBola75.Name = "ptBola75"
        Me.ptBola75.Size = New System.Drawing.Size(68, 69)
        Me.ptBola75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola75.TabIndex = 732
        Me.ptBola75.TabStop = False
        '
        'lblBola74
        '
        Me.lblBola74.BackColor = System.Drawing.Color.Red
        Me.lblBola74.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola74.ForeColor = System.Drawing.Color.White
        Me.lblBola74.Location = New System.Drawing.Point(233, 545)
        Me.lblBola74.Name = "lblBola74"
        Me.lblBola74.Size = New System.Drawing.Size(53, 34)
        Me.lblBola74.TabIndex = 731
        Me.lblBola74.Text = "74"
        Me.lblBola74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola74
        '
        Me.ptBola74.BackColor = System.Drawing.Color.Transparent
        Me.ptBola74.Image = CType(resources.GetObject("ptBola74.Image"), System.Drawing.Image)
        Me.ptBola74.InitialImage = CType(resources.GetObject("ptBola74.InitialImage"), System.Drawing.Image)
        Me.ptBola74.Location = New System.Drawing.Point(225, 527)
        Me.ptBola74.Name = "ptBola74"
        Me.ptBola74.Size = New System.Drawing.Size(68, 69)
        Me.ptBola74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola74.TabIndex = 730
        Me.ptBola74.TabStop = False
        '
        'lblBola73
        '
        Me.lblBola73.BackColor = System.Drawing.Color.Red
        Me.lblBola73.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola73.ForeColor = System.Drawing.Color.White
        Me.lblBola73.Location = New System.Drawing.Point(159, 545)
        Me.lblBola73.Name = "lblBola73"
        Me.lblBola73.Size = New System.Drawing.Size(53, 34)
        Me.lblBola73.TabIndex = 729
        Me.lblBola73.Text = "73"
        Me.lblBola73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola73
        '
        Me.ptBola73.BackColor = System.Drawing.Color.Transparent
        Me.ptBola73.Image = CType(resources.GetObject("ptBola73.Image"), System.Drawing.Image)
        Me.ptBola73.InitialImage = CType(resources.GetObject("ptBola73.InitialImage"), System.Drawing.Image)
        Me.ptBola73.Location = New System.Drawing.Point(151, 527)
        Me.ptBola73.Name = "ptBola73"
        Me.ptBola73.Size = New System.Drawing.Size(68, 69)
        Me.ptBola73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola73.TabIndex = 728
        Me.ptBola73.TabStop = False
        '
        'lblBola72
        '
        Me.lblBola72.BackColor = System.Drawing.Color.Red
        Me.lblBola72.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola72.ForeColor = System.Drawing.Color.White
        Me.lblBola72.Location = New System.Drawing.Point(85, 545)
        Me.lblBola72.Name = "lblBola72"
        Me.lblBola72.Size = New System.Drawing.Size(53, 34)
        Me.lblBola72.TabIndex = 727
        Me.lblBola72.Text = "72"
        Me.lblBola72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola72
        '
        Me.ptBola72.BackColor = System.Drawing.Color.Transparent
        Me.ptBola72.Image = CType(resources.GetObject("ptBola72.Image"), System.Drawing.Image)
        Me.ptBola72.InitialImage = CType(resources.GetObject("ptBola72.InitialImage"), System.Drawing.Image)
        Me.ptBola72.Location = New System.Drawing.Point(77, 527)
        Me.ptBola72.Name = "ptBola72"
        Me.ptBola72.Size = New System.Drawing.Size(68, 69)
        Me.ptBola72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola72.TabIndex = 726
        Me.ptBola72.TabStop = False
        '
        'lblBola71
        '
        Me.lblBola71.BackColor = System.Drawing.Color.Red
        Me.lblBola71.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola71.ForeColor = System.Drawing.Color.White
        Me.lblBola71.Location = New System.Drawing.Point(11, 545)
        Me.lblBola71.Name = "lblBola71"
        Me.lblBola71.Size = New System.Drawing.Size(53, 34)
        Me.lblBola71.TabIndex = 725
        Me.lblBola71.Text = "71"
        Me.lblBola71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola71
        '
        Me.ptBola71.BackColor = System.Drawing.Color.Transparent
        Me.ptBola71.Image = CType(resources.GetObject("ptBola71.Image"), System.Drawing.Image)
        Me.ptBola71.InitialImage = CType(resources.GetObject("ptBola71.InitialImage"), System.Drawing.Image)
        Me.ptBola71.Location = New System.Drawing.Point(3, 527)
        Me.ptBola71.Name = "ptBola71"
        Me.ptBola71.Size = New System.Drawing.Size(68, 69)
        Me.ptBola71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola71.TabIndex = 724
        Me.ptBola71.TabStop = False
        '
        'lblBola70
        '
        Me.lblBola70.BackColor = System.Drawing.Color.Red
        Me.lblBola70.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola70.ForeColor = System.Drawing.Color.White
        Me.lblBola70.Location = New System.Drawing.Point(677, 470)
        Me.lblBola70.Name = "lblBola70"
        Me.lblBola70.Size = New System.Drawing.Size(53, 34)
        Me.lblBola70.TabIndex = 723
        Me.lblBola70.Text = "70"
        Me.lblBola70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola70
        '
        Me.ptBola70.BackColor = System.Drawing.Color.Transparent
        Me.ptBola70.Image = CType(resources.GetObject("ptBola70.Image"), System.Drawing.Image)
        Me.ptBola70.InitialImage = CType(resources.GetObject("ptBola70.InitialImage"), System.Drawing.Image)
        Me.ptBola70.Location = New System.Drawing.Point(669, 452)
        Me.ptBola70.Name = "ptBola70"
        Me.ptBola70.Size = New System.Drawing.Size(68, 69)
        Me.ptBola70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola70.TabIndex = 722
        Me.ptBola70.TabStop = False
        '
        'lblBola69
        '
        Me.lblBola69.BackColor = System.Drawing.Color.Red
        Me.lblBola69.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola69.ForeColor = System.Drawing.Color.White
        Me.lblBola69.Location = New System.Drawing.Point(603, 470)
        Me.lblBola69.Name = "lblBola69"
        Me.lblBola69.Size = New System.Drawing.Size(53, 34)
        Me.lblBola69.TabIndex = 721
        Me.lblBola69.Text = "69"
        Me.lblBola69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola69
        '
        Me.ptBola69.BackColor = System.Drawing.Color.Transparent
        Me.ptBola69.Image = CType(resources.GetObject("ptBola69.Image"), System.Drawing.Image)
        Me.ptBola69.InitialImage = CType(resources.GetObject("ptBola69.InitialImage"), System.Drawing.Image)
        Me.ptBola69.Location = New System.Drawing.Point(595, 452)
        Me.ptBola69.Name = "ptBola69"
        Me.ptBola69.Size = New System.Drawing.Size(68, 69)
        Me.ptBola69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola69.TabIndex = 720
        Me.ptBola69.TabStop = False
        '
        'lblBola68
        '
        Me.lblBola68.BackColor = System.Drawing.Color.Red
        Me.lblBola68.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola68.ForeColor = System.Drawing.Color.White
        Me.lblBola68.Location = New System.Drawing.Point(529, 470)
        Me.lblBola68.Name = "lblBola68"
        Me.lblBola68.Size = New System.Drawing.Size(53, 34)
        Me.lblBola68.TabIndex = 719
        Me.lblBola68.Text = "68"
        Me.lblBola68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola68
        '
        Me.ptBola68.BackColor = System.Drawing.Color.Transparent
        Me.ptBola68.Image = CType(resources.GetObject("ptBola68.Image"), System.Drawing.Image)
        Me.ptBola68.InitialImage = CType(resources.GetObject("ptBola68.InitialImage"), System.Drawing.Image)
        Me.ptBola68.Location = New System.Drawing.Point(521, 452)
        Me.ptBola68.Name = "ptBola68"
        Me.ptBola68.Size = New System.Drawing.Size(68, 69)
        Me.ptBola68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola68.TabIndex = 718
        Me.ptBola68.TabStop = False
        '
        'lblBola67
        '
        Me.lblBola67.BackColor = System.Drawing.Color.Red
        Me.lblBola67.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola67.ForeColor = System.Drawing.Color.White
        Me.lblBola67.Location = New System.Drawing.Point(455, 470)
        Me.lblBola67.Name = "lblBola67"
        Me.lblBola67.Size = New System.Drawing.Size(53, 34)
        Me.lblBola67.TabIndex = 717
        Me.lblBola67.Text = "67"
        Me.lblBola67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola67
        '
        Me.ptBola67.BackColor = System.Drawing.Color.Transparent
        Me.ptBola67.Image = CType(resources.GetObject("ptBola67.Image"), System.Drawing.Image)
        Me.ptBola67.InitialImage = CType(resources.GetObject("ptBola67.InitialImage"), System.Drawing.Image)
        Me.ptBola67.Location = New System.Drawing.Point(447, 452)
        Me.ptBola67.Name = "ptBola67"
        Me.ptBola67.Size = New System.Drawing.Size(68, 69)
        Me.ptBola67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola67.TabIndex = 716
        Me.ptBola67.TabStop = False
        '
        'lblBola66
        '
        Me.lblBola66.BackColor = System.Drawing.Color.Red
        Me.lblBola66.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola66.ForeColor = System.Drawing.Color.White
        Me.lblBola66.Location = New System.Drawing.Point(381, 470)
        Me.lblBola66.Name = "lblBola66"
        Me.lblBola66.Size = New System.Drawing.Size(53, 34)
        Me.lblBola66.TabIndex = 715
        Me.lblBola66.Text = "66"
        Me.lblBola66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola66
        '
        Me.ptBola66.BackColor = System.Drawing.Color.Transparent
        Me.ptBola66.Image = CType(resources.GetObject("ptBola66.Image"), System.Drawing.Image)
        Me.ptBola66.InitialImage = CType(resources.GetObject("ptBola66.InitialImage"), System.Drawing.Image)
        Me.ptBola66.Location = New System.Drawing.Point(373, 452)
        Me.ptBola66.Name = "ptBola66"
        Me.ptBola66.Size = New System.Drawing.Size(68, 69)
        Me.ptBola66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola66.TabIndex = 714
        Me.ptBola66.TabStop = False
        '
        'lblBola65
        '
        Me.lblBola65.BackColor = System.Drawing.Color.Red
        Me.lblBola65.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola65.ForeColor = System.Drawing.Color.White
        Me.lblBola65.Location = New System.Drawing.Point(307, 470)
        Me.lblBola65.Name = "lblBola65"
        Me.lblBola65.Size = New System.Drawing.Size(53, 34)
        Me.lblBola65.TabIndex = 713
        Me.lblBola65.Text = "65"
        Me.lblBola65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola65
        '
        Me.ptBola65.BackColor = System.Drawing.Color.Transparent
        Me.ptBola65.Image = CType(resources.GetObject("ptBola65.Image"), System.Drawing.Image)
        Me.ptBola65.InitialImage = CType(resources.GetObject("ptBola65.InitialImage"), System.Drawing.Image)
        Me.ptBola65.Location = New System.Drawing.Point(299, 452)
        Me.ptBola65.Name = "ptBola65"
        Me.ptBola65.Size = New System.Drawing.Size(68, 69)
        Me.ptBola65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola65.TabIndex = 712
        Me.ptBola65.TabStop = False
        '
        'lblBola64
        '
        Me.lblBola64.BackColor = System.Drawing.Color.Red
        Me.lblBola64.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola64.ForeColor = System.Drawing.Color.White
        Me.lblBola64.Location = New System.Drawing.Point(233, 470)
        Me.lblBola64.Name = "lblBola64"
        Me.lblBola64.Size = New System.Drawing.Size(53, 34)
        Me.lblBola64.TabIndex = 711
        Me.lblBola64.Text = "64"
        Me.lblBola64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola64
        '
        Me.ptBola64.BackColor = System.Drawing.Color.Transparent
        Me.ptBola64.Image = CType(resources.GetObject("ptBola64.Image"), System.Drawing.Image)
        Me.ptBola64.InitialImage = CType(resources.GetObject("ptBola64.InitialImage"), System.Drawing.Image)
        Me.ptBola64.Location = New System.Drawing.Point(225, 452)
        Me.ptBola64.Name = "ptBola64"
        Me.ptBola64.Size = New System.Drawing.Size(68, 69)
        Me.ptBola64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola64.TabIndex = 710
        Me.ptBola64.TabStop = False
        '
        'lblBola63
        '
        Me.lblBola63.BackColor = System.Drawing.Color.Red
        Me.lblBola63.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola63.ForeColor = System.Drawing.Color.White
        Me.lblBola63.Location = New System.Drawing.Point(159, 470)
        Me.lblBola63.Name = "lblBola63"
        Me.lblBola63.Size = New System.Drawing.Size(53, 34)
        Me.lblBola63.TabIndex = 709
        Me.lblBola63.Text = "63"
        Me.lblBola63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola63
        '
        Me.ptBola63.BackColor = System.Drawing.Color.Transparent
        Me.ptBola63.Image = CType(resources.GetObject("ptBola63.Image"), System.Drawing.Image)
        Me.ptBola63.InitialImage = CType(resources.GetObject("ptBola63.InitialImage"), System.Drawing.Image)
        Me.ptBola63.Location = New System.Drawing.Point(151, 452)
        Me.ptBola63.Name = "ptBola63"
        Me.ptBola63.Size = New System.Drawing.Size(68, 69)
        Me.ptBola63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola63.TabIndex = 708
        Me.ptBola63.TabStop = False
        '
        'lblBola62
        '
        Me.lblBola62.BackColor = System.Drawing.Color.Red
        Me.lblBola62.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola62.ForeColor = System.Drawing.Color.White
        Me.lblBola62.Location = New System.Drawing.Point(85, 470)
        Me.lblBola62.Name = "lblBola62"
        Me.lblBola62.Size = New System.Drawing.Size(53, 34)
        Me.lblBola62.TabIndex = 707
        Me.lblBola62.Text = "62"
        Me.lblBola62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola62
        '
        Me.ptBola62.BackColor = System.Drawing.Color.Transparent
        Me.ptBola62.Image = CType(resources.GetObject("ptBola62.Image"), System.Drawing.Image)
        Me.ptBola62.InitialImage = CType(resources.GetObject("ptBola62.InitialImage"), System.Drawing.Image)
        Me.ptBola62.Location = New System.Drawing.Point(77, 452)
        Me.ptBola62.Name = "ptBola62"
        Me.ptBola62.Size = New System.Drawing.Size(68, 69)
        Me.ptBola62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola62.TabIndex = 706
        Me.ptBola62.TabStop = False
        '
        'lblBola61
        '
        Me.lblBola61.BackColor = System.Drawing.Color.Red
        Me.lblBola61.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola61.ForeColor = System.Drawing.Color.White
        Me.lblBola61.Location = New System.Drawing.Point(11, 470)
        Me.lblBola61.Name = "lblBola61"
        Me.lblBola61.Size = New System.Drawing.Size(53, 34)
        Me.lblBola61.TabIndex = 705
        Me.lblBola61.Text = "61"
        Me.lblBola61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola61
        '
        Me.ptBola61.BackColor = System.Drawing.Color.Transparent
        Me.ptBola61.Image = CType(resources.GetObject("ptBola61.Image"), System.Drawing.Image)
        Me.ptBola61.InitialImage = CType(resources.GetObject("ptBola61.InitialImage"), System.Drawing.Image)
        Me.ptBola61.Location = New System.Drawing.Point(3, 452)
        Me.ptBola61.Name = "ptBola61"
        Me.ptBola61.Size = New System.Drawing.Size(68, 69)
        Me.ptBola61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola61.TabIndex = 704
        Me.ptBola61.TabStop = False
        '
        'lblBola60
        '
        Me.lblBola60.BackColor = System.Drawing.Color.Red
        Me.lblBola60.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola60.ForeColor = System.Drawing.Color.White
        Me.lblBola60.Location = New System.Drawing.Point(677, 395)
        Me.lblBola60.Name = "lblBola60"
        Me.lblBola60.Size = New System.Drawing.Size(53, 34)
        Me.lblBola60.TabIndex = 703
        Me.lblBola60.Text = "60"
        Me.lblBola60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola60
        '
        Me.ptBola60.BackColor = System.Drawing.Color.Transparent
        Me.ptBola60.Image = CType(resources.GetObject("ptBola60.Image"), System.Drawing.Image)
        Me.ptBola60.InitialImage = CType(resources.GetObject("ptBola60.InitialImage"), System.Drawing.Image)
        Me.ptBola60.Location = New System.Drawing.Point(669, 377)
        Me.ptBola60.Name = "ptBola60"
        Me.ptBola60.Size = New System.Drawing.Size(68, 69)
        Me.ptBola60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola60.TabIndex = 702
        Me.ptBola60.TabStop = False
        '
        'lblBola59
        '
        Me.lblBola59.BackColor = System.Drawing.Color.Red
        Me.lblBola59.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola59.ForeColor = System.Drawing.Color.White
        Me.lblBola59.Location = New System.Drawing.Point(603, 395)
        Me.lblBola59.Name = "lblBola59"
        Me.lblBola59.Size = New System.Drawing.Size(53, 34)
        Me.lblBola59.TabIndex = 701
        Me.lblBola59.Text = "59"
        Me.lblBola59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola59
        '
        Me.ptBola59.BackColor = System.Drawing.Color.Transparent
        Me.ptBola59.Image = CType(resources.GetObject("ptBola59.Image"), System.Drawing.Image)
        Me.ptBola59.InitialImage = CType(resources.GetObject("ptBola59.InitialImage"), System.Drawing.Image)
        Me.ptBola59.Location = New System.Drawing.Point(595, 377)
        Me.ptBola59.Name = "ptBola59"
        Me.ptBola59.Size = New System.Drawing.Size(68, 69)
        Me.ptBola59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola59.TabIndex = 700
        Me.ptBola59.TabStop = False
        '
        'lblBola58
        '
        Me.lblBola58.BackColor = System.Drawing.Color.Red
        Me.lblBola58.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola58.ForeColor = System.Drawing.Color.White
        Me.lblBola58.Location = New System.Drawing.Point(529, 395)
        Me.lblBola58.Name = "lblBola58"
        Me.lblBola58.Size = New System.Drawing.Size(53, 34)
        Me.lblBola58.TabIndex = 699
        Me.lblBola58.Text = "58"
        Me.lblBola58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola58
        '
        Me.ptBola58.BackColor = System.Drawing.Color.Transparent
        Me.ptBola58.Image = CType(resources.GetObject("ptBola58.Image"), System.Drawing.Image)
        Me.ptBola58.InitialImage = CType(resources.GetObject("ptBola58.InitialImage"), System.Drawing.Image)
        Me.ptBola58.Location = New System.Drawing.Point(521, 377)
        Me.ptBola58.Name = "ptBola58"
        Me.ptBola58.Size = New System.Drawing.Size(68, 69)
        Me.ptBola58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola58.TabIndex = 698
        Me.ptBola58.TabStop = False
        '
        'lblBola57
        '
        Me.lblBola57.BackColor = System.Drawing.Color.Red
        Me.lblBola57.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola57.ForeColor = System.Drawing.Color.White
        Me.lblBola57.Location = New System.Drawing.Point(455, 395)
        Me.lblBola57.Name = "lblBola57"
        Me.lblBola57.Size = New System.Drawing.Size(53, 34)
        Me.lblBola57.TabIndex = 697
        Me.lblBola57.Text = "57"
        Me.lblBola57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola57
        '
        Me.ptBola57.BackColor = System.Drawing.Color.Transparent
        Me.ptBola57.Image = CType(resources.GetObject("ptBola57.Image"), System.Drawing.Image)
        Me.ptBola57.InitialImage = CType(resources.GetObject("ptBola57.InitialImage"), System.Drawing.Image)
        Me.ptBola57.Location = New System.Drawing.Point(447, 377)
        Me.ptBola57.Name = "ptBola57"
        Me.ptBola57.Size = New System.Drawing.Size(68, 69)
        Me.ptBola57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola57.TabIndex = 696
        Me.ptBola57.TabStop = False
        '
        'lblBola56
        '
        Me.lblBola56.BackColor = System.Drawing.Color.Red
        Me.lblBola56.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola56.ForeColor = System.Drawing.Color.White
        Me.lblBola56.Location = New System.Drawing.Point(381, 395)
        Me.lblBola56.Name = "lblBola56"
        Me.lblBola56.Size = New System.Drawing.Size(53, 34)
        Me.lblBola56.TabIndex = 695
        Me.lblBola56.Text = "56"
        Me.lblBola56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola56
        '
        Me.ptBola56.BackColor = System.Drawing.Color.Transparent
        Me.ptBola56.Image = CType(resources.GetObject("ptBola56.Image"), System.Drawing.Image)
        Me.ptBola56.InitialImage = CType(resources.GetObject("ptBola56.InitialImage"), System.Drawing.Image)
        Me.ptBola56.Location = New System.Drawing.Point(373, 377)
        Me.ptBola56.Name = "ptBola56"
        Me.ptBola56.Size = New System.Drawing.Size(68, 69)
        Me.ptBola56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola56.TabIndex = 694
        Me.ptBola56.TabStop = False
        '
        'lblBola55
        '
        Me.lblBola55.BackColor = System.Drawing.Color.Red
        Me.lblBola55.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola55.ForeColor = System.Drawing.Color.White
        Me.lblBola55.Location = New System.Drawing.Point(307, 395)
        Me.lblBola55.Name = "lblBola55"
        Me.lblBola55.Size = New System.Drawing.Size(53, 34)
        Me.lblBola55.TabIndex = 693
        Me.lblBola55.Text = "55"
        Me.lblBola55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola55
        '
        Me.ptBola55.BackColor = System.Drawing.Color.Transparent
        Me.ptBola55.Image = CType(resources.GetObject("ptBola55.Image"), System.Drawing.Image)
        Me.ptBola55.InitialImage = CType(resources.GetObject("ptBola55.InitialImage"), System.Drawing.Image)
        Me.ptBola55.Location = New System.Drawing.Point(299, 377)
        Me.ptBola55.Name = "ptBola55"
        Me.ptBola55.Size = New System.Drawing.Size(68, 69)
        Me.ptBola55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola55.TabIndex = 692
        Me.ptBola55.TabStop = False
        '
        'lblBola54
        '
        Me.lblBola54.BackColor = System.Drawing.Color.Red
        Me.lblBola54.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola54.ForeColor = System.Drawing.Color.White
        Me.lblBola54.Location = New System.Drawing.Point(233, 395)
        Me.lblBola54.Name = "lblBola54"
        Me.lblBola54.Size = New System.Drawing.Size(53, 34)
        Me.lblBola54.TabIndex = 691
        Me.lblBola54.Text = "54"
        Me.lblBola54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola54
        '
        Me.ptBola54.BackColor = System.Drawing.Color.Transparent
        Me.ptBola54.Image = CType(resources.GetObject("ptBola54.Image"), System.Drawing.Image)
        Me.ptBola54.InitialImage = CType(resources.GetObject("ptBola54.InitialImage"), System.Drawing.Image)
        Me.ptBola54.Location = New System.Drawing.Point(225, 377)
        Me.ptBola54.Name = "ptBola54"
        Me.ptBola54.Size = New System.Drawing.Size(68, 69)
        Me.ptBola54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola54.TabIndex = 690
        Me.ptBola54.TabStop = False
        '
        'lblBola53
        '
        Me.lblBola53.BackColor = System.Drawing.Color.Red
        Me.lblBola53.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola53.ForeColor = System.Drawing.Color.White
        Me.lblBola53.Location = New System.Drawing.Point(159, 395)
        Me.lblBola53.Name = "lblBola53"
        Me.lblBola53.Size = New System.Drawing.Size(53, 34)
        Me.lblBola53.TabIndex = 689
        Me.lblBola53.Text = "53"
        Me.lblBola53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola53
        '
        Me.ptBola53.BackColor = System.Drawing.Color.Transparent
        Me.ptBola53.Image = CType(resources.GetObject("ptBola53.Image"), System.Drawing.Image)
        Me.ptBola53.InitialImage = CType(resources.GetObject("ptBola53.InitialImage"), System.Drawing.Image)
        Me.ptBola53.Location = New System.Drawing.Point(151, 377)
        Me.ptBola53.Name = "ptBola53"
        Me.ptBola53.Size = New System.Drawing.Size(68, 69)
        Me.ptBola53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola53.TabIndex = 688
        Me.ptBola53.TabStop = False
        '
        'lblBola52
        '
        Me.lblBola52.BackColor = System.Drawing.Color.Red
        Me.lblBola52.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola52.ForeColor = System.Drawing.Color.White
        Me.lblBola52.Location = New System.Drawing.Point(85, 395)
        Me.lblBola52.Name = "lblBola52"
        Me.lblBola52.Size = New System.Drawing.Size(53, 34)
        Me.lblBola52.TabIndex = 687
        Me.lblBola52.Text = "52"
        Me.lblBola52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola52
        '
        Me.ptBola52.BackColor = System.Drawing.Color.Transparent
        Me.ptBola52.Image = CType(resources.GetObject("ptBola52.Image"), System.Drawing.Image)
        Me.ptBola52.InitialImage = CType(resources.GetObject("ptBola52.InitialImage"), System.Drawing.Image)
        Me.ptBola52.Location = New System.Drawing.Point(77, 377)
        Me.ptBola52.Name = "ptBola52"
        Me.ptBola52.Size = New System.Drawing.Size(68, 69)
        Me.ptBola52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola52.TabIndex = 686
        Me.ptBola52.TabStop = False
        '
        'lblBola51
        '
        Me.lblBola51.BackColor = System.Drawing.Color.Red
        Me.lblBola51.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola51.ForeColor = System.Drawing.Color.White
        Me.lblBola51.Location = New System.Drawing.Point(11, 395)
        Me.lblBola51.Name = "lblBola51"
        Me.lblBola51.Size = New System.Drawing.Size(53, 34)
        Me.lblBola51.TabIndex = 685
        Me.lblBola51.Text = "51"
        Me.lblBola51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola51
        '
        Me.ptBola51.BackColor = System.Drawing.Color.Transparent
        Me.ptBola51.Image = CType(resources.GetObject("ptBola51.Image"), System.Drawing.Image)
        Me.ptBola51.InitialImage = CType(resources.GetObject("ptBola51.InitialImage"), System.Drawing.Image)
        Me.ptBola51.Location = New System.Drawing.Point(3, 377)
        Me.ptBola51.Name = "ptBola51"
        Me.ptBola51.Size = New System.Drawing.Size(68, 69)
        Me.ptBola51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola51.TabIndex = 684
        Me.ptBola51.TabStop = False
        '
        'lblBola50
        '
        Me.lblBola50.BackColor = System.Drawing.Color.Red
        Me.lblBola50.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola50.ForeColor = System.Drawing.Color.White
        Me.lblBola50.Location = New System.Drawing.Point(677, 320)
        Me.lblBola50.Name = "lblBola50"
        Me.lblBola50.Size = New System.Drawing.Size(53, 34)
        Me.lblBola50.TabIndex = 683
        Me.lblBola50.Text = "50"
        Me.lblBola50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola50
        '
        Me.ptBola50.BackColor = System.Drawing.Color.Transparent
        Me.ptBola50.Image = CType(resources.GetObject("ptBola50.Image"), System.Drawing.Image)
        Me.ptBola50.InitialImage = CType(resources.GetObject("ptBola50.InitialImage"), System.Drawing.Image)
        Me.ptBola50.Location = New System.Drawing.Point(669, 302)
        Me.ptBola50.Name = "ptBola50"
        Me.ptBola50.Size = New System.Drawing.Size(68, 69)
        Me.ptBola50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola50.TabIndex = 682
        Me.ptBola50.TabStop = False
        '
        'lblBola49
        '
        Me.lblBola49.BackColor = System.Drawing.Color.Red
        Me.lblBola49.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola49.ForeColor = System.Drawing.Color.White
        Me.lblBola49.Location = New System.Drawing.Point(603, 320)
        Me.lblBola49.Name = "lblBola49"
        Me.lblBola49.Size = New System.Drawing.Size(53, 34)
        Me.lblBola49.TabIndex = 681
        Me.lblBola49.Text = "49"
        Me.lblBola49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola49
        '
        Me.ptBola49.BackColor = System.Drawing.Color.Transparent
        Me.ptBola49.Image = CType(resources.GetObject("ptBola49.Image"), System.Drawing.Image)
        Me.ptBola49.InitialImage = CType(resources.GetObject("ptBola49.InitialImage"), System.Drawing.Image)
        Me.ptBola49.Location = New System.Drawing.Point(595, 302)
        Me.ptBola49.Name = "ptBola49"
        Me.ptBola49.Size = New System.Drawing.Size(68, 69)
        Me.ptBola49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola49.TabIndex = 680
        Me.ptBola49.TabStop = False
        '
        'lblBola48
        '
        Me.lblBola48.BackColor = System.Drawing.Color.Red
        Me.lblBola48.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola48.ForeColor = System.Drawing.Color.White
        Me.lblBola48.Location = New System.Drawing.Point(529, 320)
        Me.lblBola48.Name = "lblBola48"
        Me.lblBola48.Size = New System.Drawing.Size(53, 34)
        Me.lblBola48.TabIndex = 679
        Me.lblBola48.Text = "48"
        Me.lblBola48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola48
        '
        Me.ptBola48.BackColor = System.Drawing.Color.Transparent
        Me.ptBola48.Image = CType(resources.GetObject("ptBola48.Image"), System.Drawing.Image)
        Me.ptBola48.InitialImage = CType(resources.GetObject("ptBola48.InitialImage"), System.Drawing.Image)
        Me.ptBola48.Location = New System.Drawing.Point(521, 302)
        Me.ptBola48.Name = "ptBola48"
        Me.ptBola48.Size = New System.Drawing.Size(68, 69)
        Me.ptBola48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola48.TabIndex = 678
        Me.ptBola48.TabStop = False
        '
        'lblBola47
        '
        Me.lblBola47.BackColor = System.Drawing.Color.Red
        Me.lblBola47.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola47.ForeColor = System.Drawing.Color.White
        Me.lblBola47.Location = New System.Drawing.Point(455, 320)
        Me.lblBola47.Name = "lblBola47"
        Me.lblBola47.Size = New System.Drawing.Size(53, 34)
        Me.lblBola47.TabIndex = 677
        Me.lblBola47.Text = "47"
        Me.lblBola47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola47
        '
        Me.ptBola47.BackColor = System.Drawing.Color.Transparent
        Me.ptBola47.Image = CType(resources.GetObject("ptBola47.Image"), System.Drawing.Image)
        Me.ptBola47.InitialImage = CType(resources.GetObject("ptBola47.InitialImage"), System.Drawing.Image)
        Me.ptBola47.Location = New System.Drawing.Point(447, 302)
        Me.ptBola47.Name = "ptBola47"
        Me.ptBola47.Size = New System.Drawing.Size(68, 69)
        Me.ptBola47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola47.TabIndex = 676
        Me.ptBola47.TabStop = False
        '
        'lblBola46
        '
        Me.lblBola46.BackColor = System.Drawing.Color.Red
        Me.lblBola46.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola46.ForeColor = System.Drawing.Color.White
        Me.lblBola46.Location = New System.Drawing.Point(381, 320)
        Me.lblBola46.Name = "lblBola46"
        Me.lblBola46.Size = New System.Drawing.Size(53, 34)
        Me.lblBola46.TabIndex = 675
        Me.lblBola46.Text = "46"
        Me.lblBola46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola46
        '
        Me.ptBola46.BackColor = System.Drawing.Color.Transparent
        Me.ptBola46.Image = CType(resources.GetObject("ptBola46.Image"), System.Drawing.Image)
        Me.ptBola46.InitialImage = CType(resources.GetObject("ptBola46.InitialImage"), System.Drawing.Image)
        Me.ptBola46.Location = New System.Drawing.Point(373, 302)
        Me.ptBola46.Name = "ptBola46"
        Me.ptBola46.Size = New System.Drawing.Size(68, 69)
        Me.ptBola46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola46.TabIndex = 674
        Me.ptBola46.TabStop = False
        '
        'lblBola45
        '
        Me.lblBola45.BackColor = System.Drawing.Color.Red
        Me.lblBola45.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola45.ForeColor = System.Drawing.Color.White
        Me.lblBola45.Location = New System.Drawing.Point(307, 320)
        Me.lblBola45.Name = "lblBola45"
        Me.lblBola45.Size = New System.Drawing.Size(53, 34)
        Me.lblBola45.TabIndex = 673
        Me.lblBola45.Text = "45"
        Me.lblBola45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola45
        '
        Me.ptBola45.BackColor = System.Drawing.Color.Transparent
        Me.ptBola45.Image = CType(resources.GetObject("ptBola45.Image"), System.Drawing.Image)
        Me.ptBola45.InitialImage = CType(resources.GetObject("ptBola45.InitialImage"), System.Drawing.Image)
        Me.ptBola45.Location = New System.Drawing.Point(299, 302)
        Me.ptBola45.Name = "ptBola45"
        Me.ptBola45.Size = New System.Drawing.Size(68, 69)
        Me.ptBola45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola45.TabIndex = 672
        Me.ptBola45.TabStop = False
        '
        'lblBola44
        '
        Me.lblBola44.BackColor = System.Drawing.Color.Red
        Me.lblBola44.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola44.ForeColor = System.Drawing.Color.White
        Me.lblBola44.Location = New System.Drawing.Point(233, 320)
        Me.lblBola44.Name = "lblBola44"
        Me.lblBola44.Size = New System.Drawing.Size(53, 34)
        Me.lblBola44.TabIndex = 671
        Me.lblBola44.Text = "44"
        Me.lblBola44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola44
        '
        Me.ptBola44.BackColor = System.Drawing.Color.Transparent
        Me.ptBola44.Image = CType(resources.GetObject("ptBola44.Image"), System.Drawing.Image)
        Me.ptBola44.InitialImage = CType(resources.GetObject("ptBola44.InitialImage"), System.Drawing.Image)
        Me.ptBola44.Location = New System.Drawing.Point(225, 302)
        Me.ptBola44.Name = "ptBola44"
        Me.ptBola44.Size = New System.Drawing.Size(68, 69)
        Me.ptBola44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola44.TabIndex = 670
        Me.ptBola44.TabStop = False
        '
        'lblBola43
        '
        Me.lblBola43.BackColor = System.Drawing.Color.Red
        Me.lblBola43.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola43.ForeColor = System.Drawing.Color.White
        Me.lblBola43.Location = New System.Drawing.Point(159, 320)
        Me.lblBola43.Name = "lblBola43"
        Me.lblBola43.Size = New System.Drawing.Size(53, 34)
        Me.lblBola43.TabIndex = 669
        Me.lblBola43.Text = "43"
        Me.lblBola43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola43
        '
        Me.ptBola43.BackColor = System.Drawing.Color.Transparent
        Me.ptBola43.Image = CType(resources.GetObject("ptBola43.Image"), System.Drawing.Image)
        Me.ptBola43.InitialImage = CType(resources.GetObject("ptBola43.InitialImage"), System.Drawing.Image)
        Me.ptBola43.Location = New System.Drawing.Point(151, 302)
        Me.ptBola43.Name = "ptBola43"
        Me.ptBola43.Size = New System.Drawing.Size(68, 69)
        Me.ptBola43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola43.TabIndex = 668
        Me.ptBola43.TabStop = False
        '
        'lblBola42
        '
        Me.lblBola42.BackColor = System.Drawing.Color.Red
        Me.lblBola42.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola42.ForeColor = System.Drawing.Color.White
        Me.lblBola42.Location = New System.Drawing.Point(85, 320)
        Me.lblBola42.Name = "lblBola42"
        Me.lblBola42.Size = New System.Drawing.Size(53, 34)
        Me.lblBola42.TabIndex = 667
        Me.lblBola42.Text = "42"
        Me.lblBola42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola42
        '
        Me.ptBola42.BackColor = System.Drawing.Color.Transparent
        Me.ptBola42.Image = CType(resources.GetObject("ptBola42.Image"), System.Drawing.Image)
        Me.ptBola42.InitialImage = CType(resources.GetObject("ptBola42.InitialImage"), System.Drawing.Image)
        Me.ptBola42.Location = New System.Drawing.Point(77, 302)
        Me.ptBola42.Name = "ptBola42"
        Me.ptBola42.Size = New System.Drawing.Size(68, 69)
        Me.ptBola42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola42.TabIndex = 666
        Me.ptBola42.TabStop = False
        '
        'lblBola41
        '
        Me.lblBola41.BackColor = System.Drawing.Color.Red
        Me.lblBola41.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola41.ForeColor = System.Drawing.Color.White
        Me.lblBola41.Location = New System.Drawing.Point(11, 320)
        Me.lblBola41.Name = "lblBola41"
        Me.lblBola41.Size = New System.Drawing.Size(53, 34)
        Me.lblBola41.TabIndex = 665
        Me.lblBola41.Text = "41"
        Me.lblBola41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola41
        '
        Me.ptBola41.BackColor = System.Drawing.Color.Transparent
        Me.ptBola41.Image = CType(resources.GetObject("ptBola41.Image"), System.Drawing.Image)
        Me.ptBola41.InitialImage = CType(resources.GetObject("ptBola41.InitialImage"), System.Drawing.Image)
        Me.ptBola41.Location = New System.Drawing.Point(3, 302)
        Me.ptBola41.Name = "ptBola41"
        Me.ptBola41.Size = New System.Drawing.Size(68, 69)
        Me.ptBola41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola41.TabIndex = 664
        Me.ptBola41.TabStop = False
        '
        'lblBola40
        '
        Me.lblBola40.BackColor = System.Drawing.Color.Red
        Me.lblBola40.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola40.ForeColor = System.Drawing.Color.White
        Me.lblBola40.Location = New System.Drawing.Point(677, 245)
        Me.lblBola40.Name = "lblBola40"
        Me.lblBola40.Size = New System.Drawing.Size(53, 34)
        Me.lblBola40.TabIndex = 663
        Me.lblBola40.Text = "40"
        Me.lblBola40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola40
        '
        Me.ptBola40.BackColor = System.Drawing.Color.Transparent
        Me.ptBola40.Image = CType(resources.GetObject("ptBola40.Image"), System.Drawing.Image)
        Me.ptBola40.InitialImage = CType(resources.GetObject("ptBola40.InitialImage"), System.Drawing.Image)
        Me.ptBola40.Location = New System.Drawing.Point(669, 227)
        Me.ptBola40.Name = "ptBola40"
        Me.ptBola40.Size = New System.Drawing.Size(68, 69)
        Me.ptBola40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola40.TabIndex = 662
        Me.ptBola40.TabStop = False
        '
        'lblBola39
        '
        Me.lblBola39.BackColor = System.Drawing.Color.Red
        Me.lblBola39.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola39.ForeColor = System.Drawing.Color.White
        Me.lblBola39.Location = New System.Drawing.Point(603, 245)
        Me.lblBola39.Name = "lblBola39"
        Me.lblBola39.Size = New System.Drawing.Size(53, 34)
        Me.lblBola39.TabIndex = 661
        Me.lblBola39.Text = "39"
        Me.lblBola39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola39
        '
        Me.ptBola39.BackColor = System.Drawing.Color.Transparent
        Me.ptBola39.Image = CType(resources.GetObject("ptBola39.Image"), System.Drawing.Image)
        Me.ptBola39.InitialImage = CType(resources.GetObject("ptBola39.InitialImage"), System.Drawing.Image)
        Me.ptBola39.Location = New System.Drawing.Point(595, 227)
        Me.ptBola39.Name = "ptBola39"
        Me.ptBola39.Size = New System.Drawing.Size(68, 69)
        Me.ptBola39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola39.TabIndex = 660
        Me.ptBola39.TabStop = False
        '
        'lblBola38
        '
        Me.lblBola38.BackColor = System.Drawing.Color.Red
        Me.lblBola38.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola38.ForeColor = System.Drawing.Color.White
        Me.lblBola38.Location = New System.Drawing.Point(529, 245)
        Me.lblBola38.Name = "lblBola38"
        Me.lblBola38.Size = New System.Drawing.Size(53, 34)
        Me.lblBola38.TabIndex = 659
        Me.lblBola38.Text = "38"
        Me.lblBola38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola38
        '
        Me.ptBola38.BackColor = System.Drawing.Color.Transparent
        Me.ptBola38.Image = CType(resources.GetObject("ptBola38.Image"), System.Drawing.Image)
        Me.ptBola38.InitialImage = CType(resources.GetObject("ptBola38.InitialImage"), System.Drawing.Image)
        Me.ptBola38.Location = New System.Drawing.Point(521, 227)
        Me.ptBola38.Name = "ptBola38"
        Me.ptBola38.Size = New System.Drawing.Size(68, 69)
        Me.ptBola38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola38.TabIndex = 658
        Me.ptBola38.TabStop = False
        '
        'lblBola37
        '
        Me.lblBola37.BackColor = System.Drawing.Color.Red
        Me.lblBola37.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola37.ForeColor = System.Drawing.Color.White
        Me.lblBola37.Location = New System.Drawing.Point(455, 245)
        Me.lblBola37.Name = "lblBola37"
        Me.lblBola37.Size = New System.Drawing.Size(53, 34)
        Me.lblBola37.TabIndex = 657
        Me.lblBola37.Text = "37"
        Me.lblBola37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola37
        '
        Me.ptBola37.BackColor = System.Drawing.Color.Transparent
        Me.ptBola37.Image = CType(resources.GetObject("ptBola37.Image"), System.Drawing.Image)
        Me.ptBola37.InitialImage = CType(resources.GetObject("ptBola37.InitialImage"), System.Drawing.Image)
        Me.ptBola37.Location = New System.Drawing.Point(447, 227)
        Me.ptBola37.Name = "ptBola37"
        Me.ptBola37.Size = New System.Drawing.Size(68, 69)
        Me.ptBola37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola37.TabIndex = 656
        Me.ptBola37.TabStop = False
        '
        'lblBola36
        '
        Me.lblBola36.BackColor = System.Drawing.Color.Red
        Me.lblBola36.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola36.ForeColor = System.Drawing.Color.White
        Me.lblBola36.Location = New System.Drawing.Point(381, 245)
        Me.lblBola36.Name = "lblBola36"
        Me.lblBola36.Size = New System.Drawing.Size(53, 34)
        Me.lblBola36.TabIndex = 655
        Me.lblBola36.Text = "36"
        Me.lblBola36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola36
        '
        Me.ptBola36.BackColor = System.Drawing.Color.Transparent
        Me.ptBola36.Image = CType(resources.GetObject("ptBola36.Image"), System.Drawing.Image)
        Me.ptBola36.InitialImage = CType(resources.GetObject("ptBola36.InitialImage"), System.Drawing.Image)
        Me.ptBola36.Location = New System.Drawing.Point(373, 227)
        Me.ptBola36.Name = "ptBola36"
        Me.ptBola36.Size = New System.Drawing.Size(68, 69)
        Me.ptBola36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola36.TabIndex = 654
        Me.ptBola36.TabStop = False
        '
        'lblBola35
        '
        Me.lblBola35.BackColor = System.Drawing.Color.Red
        Me.lblBola35.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola35.ForeColor = System.Drawing.Color.White
        Me.lblBola35.Location = New System.Drawing.Point(307, 245)
        Me.lblBola35.Name = "lblBola35"
        Me.lblBola35.Size = New System.Drawing.Size(53, 34)
        Me.lblBola35.TabIndex = 653
        Me.lblBola35.Text = "35"
        Me.lblBola35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola35
        '
        Me.ptBola35.BackColor = System.Drawing.Color.Transparent
        Me.ptBola35.Image = CType(resources.GetObject("ptBola35.Image"), System.Drawing.Image)
        Me.ptBola35.InitialImage = CType(resources.GetObject("ptBola35.InitialImage"), System.Drawing.Image)
        Me.ptBola35.Location = New System.Drawing.Point(299, 227)
        Me.ptBola35.Name = "ptBola35"
        Me.ptBola35.Size = New System.Drawing.Size(68, 69)
        Me.ptBola35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola35.TabIndex = 652
        Me.ptBola35.TabStop = False
        '
        'lblBola34
        '
        Me.lblBola34.BackColor = System.Drawing.Color.Red
        Me.lblBola34.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola34.ForeColor = System.Drawing.Color.White
        Me.lblBola34.Location = New System.Drawing.Point(233, 245)
        Me.lblBola34.Name = "lblBola34"
        Me.lblBola34.Size = New System.Drawing.Size(53, 34)
        Me.lblBola34.TabIndex = 651
        Me.lblBola34.Text = "34"
        Me.lblBola34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola34
        '
        Me.ptBola34.BackColor = System.Drawing.Color.Transparent
        Me.ptBola34.Image = CType(resources.GetObject("ptBola34.Image"), System.Drawing.Image)
        Me.ptBola34.InitialImage = CType(resources.GetObject("ptBola34.InitialImage"), System.Drawing.Image)
        Me.ptBola34.Location = New System.Drawing.Point(225, 227)
        Me.ptBola34.Name = "ptBola34"
        Me.ptBola34.Size = New System.Drawing.Size(68, 69)
        Me.ptBola34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola34.TabIndex = 650
        Me.ptBola34.TabStop = False
        '
        'lblBola33
        '
        Me.lblBola33.BackColor = System.Drawing.Color.Red
        Me.lblBola33.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola33.ForeColor = System.Drawing.Color.White
        Me.lblBola33.Location = New System.Drawing.Point(159, 245)
        Me.lblBola33.Name = "lblBola33"
        Me.lblBola33.Size = New System.Drawing.Size(53, 34)
        Me.lblBola33.TabIndex = 649
        Me.lblBola33.Text = "33"
        Me.lblBola33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola33
        '
        Me.ptBola33.BackColor = System.Drawing.Color.Transparent
        Me.ptBola33.Image = CType(resources.GetObject("ptBola33.Image"), System.Drawing.Image)
        Me.ptBola33.InitialImage = CType(resources.GetObject("ptBola33.InitialImage"), System.Drawing.Image)
        Me.ptBola33.Location = New System.Drawing.Point(151, 227)
        Me.ptBola33.Name = "ptBola33"
        Me.ptBola33.Size = New System.Drawing.Size(68, 69)
        Me.ptBola33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola33.TabIndex = 648
        Me.ptBola33.TabStop = False
        '
        'lblBola32
        '
        Me.lblBola32.BackColor = System.Drawing.Color.Red
        Me.lblBola32.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola32.ForeColor = System.Drawing.Color.White
        Me.lblBola32.Location = New System.Drawing.Point(85, 245)
        Me.lblBola32.Name = "lblBola32"
        Me.lblBola32.Size = New System.Drawing.Size(53, 34)
        Me.lblBola32.TabIndex = 647
        Me.lblBola32.Text = "32"
        Me.lblBola32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola32
        '
        Me.ptBola32.BackColor = System.Drawing.Color.Transparent
        Me.ptBola32.Image = CType(resources.GetObject("ptBola32.Image"), System.Drawing.Image)
        Me.ptBola32.InitialImage = CType(resources.GetObject("ptBola32.InitialImage"), System.Drawing.Image)
        Me.ptBola32.Location = New System.Drawing.Point(77, 227)
        Me.ptBola32.Name = "ptBola32"
        Me.ptBola32.Size = New System.Drawing.Size(68, 69)
        Me.ptBola32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola32.TabIndex = 646
        Me.ptBola32.TabStop = False
        '
        'lblBola31
        '
        Me.lblBola31.BackColor = System.Drawing.Color.Red
        Me.lblBola31.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola31.ForeColor = System.Drawing.Color.White
        Me.lblBola31.Location = New System.Drawing.Point(11, 245)
        Me.lblBola31.Name = "lblBola31"
        Me.lblBola31.Size = New System.Drawing.Size(53, 34)
        Me.lblBola31.TabIndex = 645
        Me.lblBola31.Text = "31"
        Me.lblBola31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola31
        '
        Me.ptBola31.BackColor = System.Drawing.Color.Transparent
        Me.ptBola31.Image = CType(resources.GetObject("ptBola31.Image"), System.Drawing.Image)
        Me.ptBola31.InitialImage = CType(resources.GetObject("ptBola31.InitialImage"), System.Drawing.Image)
        Me.ptBola31.Location = New System.Drawing.Point(3, 227)
        Me.ptBola31.Name = "ptBola31"
        Me.ptBola31.Size = New System.Drawing.Size(68, 69)
        Me.ptBola31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola31.TabIndex = 644
        Me.ptBola31.TabStop = False
        '
        'lblBola30
        '
        Me.lblBola30.BackColor = System.Drawing.Color.Red
        Me.lblBola30.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola30.ForeColor = System.Drawing.Color.White
        Me.lblBola30.Location = New System.Drawing.Point(677, 170)
        Me.lblBola30.Name = "lblBola30"
        Me.lblBola30.Size = New System.Drawing.Size(53, 34)
        Me.lblBola30.TabIndex = 643
        Me.lblBola30.Text = "30"
        Me.lblBola30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola30
        '
        Me.ptBola30.BackColor = System.Drawing.Color.Transparent
        Me.ptBola30.Image = CType(resources.GetObject("ptBola30.Image"), System.Drawing.Image)
        Me.ptBola30.InitialImage = CType(resources.GetObject("ptBola30.InitialImage"), System.Drawing.Image)
        Me.ptBola30.Location = New System.Drawing.Point(669, 152)
        Me.ptBola30.Name = "ptBola30"
        Me.ptBola30.Size = New System.Drawing.Size(68, 69)
        Me.ptBola30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola30.TabIndex = 642
        Me.ptBola30.TabStop = False
        '
        'lblBola29
        '
        Me.lblBola29.BackColor = System.Drawing.Color.Red
        Me.lblBola29.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola29.ForeColor = System.Drawing.Color.White
        Me.lblBola29.Location = New System.Drawing.Point(603, 170)
        Me.lblBola29.Name = "lblBola29"
        Me.lblBola29.Size = New System.Drawing.Size(53, 34)
        Me.lblBola29.TabIndex = 641
        Me.lblBola29.Text = "29"
        Me.lblBola29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola29
        '
        Me.ptBola29.BackColor = System.Drawing.Color.Transparent
        Me.ptBola29.Image = CType(resources.GetObject("ptBola29.Image"), System.Drawing.Image)
        Me.ptBola29.InitialImage = CType(resources.GetObject("ptBola29.InitialImage"), System.Drawing.Image)
        Me.ptBola29.Location = New System.Drawing.Point(595, 152)
        Me.ptBola29.Name = "ptBola29"
        Me.ptBola29.Size = New System.Drawing.Size(68, 69)
        Me.ptBola29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola29.TabIndex = 640
        Me.ptBola29.TabStop = False
        '
        'lblBola28
        '
        Me.lblBola28.BackColor = System.Drawing.Color.Red
        Me.lblBola28.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola28.ForeColor = System.Drawing.Color.White
        Me.lblBola28.Location = New System.Drawing.Point(529, 170)
        Me.lblBola28.Name = "lblBola28"
        Me.lblBola28.Size = New System.Drawing.Size(53, 34)
        Me.lblBola28.TabIndex = 639
        Me.lblBola28.Text = "28"
        Me.lblBola28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola28
        '
        Me.ptBola28.BackColor = System.Drawing.Color.Transparent
        Me.ptBola28.Image = CType(resources.GetObject("ptBola28.Image"), System.Drawing.Image)
        Me.ptBola28.InitialImage = CType(resources.GetObject("ptBola28.InitialImage"), System.Drawing.Image)
        Me.ptBola28.Location = New System.Drawing.Point(521, 152)
        Me.ptBola28.Name = "ptBola28"
        Me.ptBola28.Size = New System.Drawing.Size(68, 69)
        Me.ptBola28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola28.TabIndex = 638
        Me.ptBola28.TabStop = False
        '
        'lblBola27
        '
        Me.lblBola27.BackColor = System.Drawing.Color.Red
        Me.lblBola27.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola27.ForeColor = System.Drawing.Color.White
        Me.lblBola27.Location = New System.Drawing.Point(455, 170)
        Me.lblBola27.Name = "lblBola27"
        Me.lblBola27.Size = New System.Drawing.Size(53, 34)
        Me.lblBola27.TabIndex = 637
        Me.lblBola27.Text = "27"
        Me.lblBola27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola27
        '
        Me.ptBola27.BackColor = System.Drawing.Color.Transparent
        Me.ptBola27.Image = CType(resources.GetObject("ptBola27.Image"), System.Drawing.Image)
        Me.ptBola27.InitialImage = CType(resources.GetObject("ptBola27.InitialImage"), System.Drawing.Image)
        Me.ptBola27.Location = New System.Drawing.Point(447, 152)
        Me.ptBola27.Name = "ptBola27"
        Me.ptBola27.Size = New System.Drawing.Size(68, 69)
        Me.ptBola27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola27.TabIndex = 636
        Me.ptBola27.TabStop = False
        '
        'lblBola26
        '
        Me.lblBola26.BackColor = System.Drawing.Color.Red
        Me.lblBola26.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola26.ForeColor = System.Drawing.Color.White
        Me.lblBola26.Location = New System.Drawing.Point(381, 170)
        Me.lblBola26.Name = "lblBola26"
        Me.lblBola26.Size = New System.Drawing.Size(53, 34)
        Me.lblBola26.TabIndex = 635
        Me.lblBola26.Text = "26"
        Me.lblBola26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola26
        '
        Me.ptBola26.BackColor = System.Drawing.Color.Transparent
        Me.ptBola26.Image = CType(resources.GetObject("ptBola26.Image"), System.Drawing.Image)
        Me.ptBola26.InitialImage = CType(resources.GetObject("ptBola26.InitialImage"), System.Drawing.Image)
        Me.ptBola26.Location = New System.Drawing.Point(373, 152)
        Me.ptBola26.Name = "ptBola26"
        Me.ptBola26.Size = New System.Drawing.Size(68, 69)
        Me.ptBola26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola26.TabIndex = 634
        Me.ptBola26.TabStop = False
        '
        'lblBola25
        '
        Me.lblBola25.BackColor = System.Drawing.Color.Red
        Me.lblBola25.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola25.ForeColor = System.Drawing.Color.White
        Me.lblBola25.Location = New System.Drawing.Point(307, 170)
        Me.lblBola25.Name = "lblBola25"
        Me.lblBola25.Size = New System.Drawing.Size(53, 34)
        Me.lblBola25.TabIndex = 633
        Me.lblBola25.Text = "25"
        Me.lblBola25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola25
        '
        Me.ptBola25.BackColor = System.Drawing.Color.Transparent
        Me.ptBola25.Image = CType(resources.GetObject("ptBola25.Image"), System.Drawing.Image)
        Me.ptBola25.InitialImage = CType(resources.GetObject("ptBola25.InitialImage"), System.Drawing.Image)
        Me.ptBola25.Location = New System.Drawing.Point(299, 152)
        Me.ptBola25.Name = "ptBola25"
        Me.ptBola25.Size = New System.Drawing.Size(68, 69)
        Me.ptBola25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola25.TabIndex = 632
        Me.ptBola25.TabStop = False
        '
        'lblBola24
        '
        Me.lblBola24.BackColor = System.Drawing.Color.Red
        Me.lblBola24.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola24.ForeColor = System.Drawing.Color.White
        Me.lblBola24.Location = New System.Drawing.Point(233, 170)
        Me.lblBola24.Name = "lblBola24"
        Me.lblBola24.Size = New System.Drawing.Size(53, 34)
        Me.lblBola24.TabIndex = 631
        Me.lblBola24.Text = "24"
        Me.lblBola24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola24
        '
        Me.ptBola24.BackColor = System.Drawing.Color.Transparent
        Me.ptBola24.Image = CType(resources.GetObject("ptBola24.Image"), System.Drawing.Image)
        Me.ptBola24.InitialImage = CType(resources.GetObject("ptBola24.InitialImage"), System.Drawing.Image)
        Me.ptBola24.Location = New System.Drawing.Point(225, 152)
        Me.ptBola24.Name = "ptBola24"
        Me.ptBola24.Size = New System.Drawing.Size(68, 69)
        Me.ptBola24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola24.TabIndex = 630
        Me.ptBola24.TabStop = False
        '
        'lblBola23
        '
        Me.lblBola23.BackColor = System.Drawing.Color.Red
        Me.lblBola23.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola23.ForeColor = System.Drawing.Color.White
        Me.lblBola23.Location = New System.Drawing.Point(159, 170)
        Me.lblBola23.Name = "lblBola23"
        Me.lblBola23.Size = New System.Drawing.Size(53, 34)
        Me.lblBola23.TabIndex = 629
        Me.lblBola23.Text = "23"
        Me.lblBola23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola23
        '
        Me.ptBola23.BackColor = System.Drawing.Color.Transparent
        Me.ptBola23.Image = CType(resources.GetObject("ptBola23.Image"), System.Drawing.Image)
        Me.ptBola23.InitialImage = CType(resources.GetObject("ptBola23.InitialImage"), System.Drawing.Image)
        Me.ptBola23.Location = New System.Drawing.Point(151, 152)
        Me.ptBola23.Name = "ptBola23"
        Me.ptBola23.Size = New System.Drawing.Size(68, 69)
        Me.ptBola23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola23.TabIndex = 628
        Me.ptBola23.TabStop = False
        '
        'lblBola22
        '
        Me.lblBola22.BackColor = System.Drawing.Color.Red
        Me.lblBola22.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola22.ForeColor = System.Drawing.Color.White
        Me.lblBola22.Location = New System.Drawing.Point(85, 170)
        Me.lblBola22.Name = "lblBola22"
        Me.lblBola22.Size = New System.Drawing.Size(53, 34)
        Me.lblBola22.TabIndex = 627
        Me.lblBola22.Text = "22"
        Me.lblBola22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola22
        '
        Me.ptBola22.BackColor = System.Drawing.Color.Transparent
        Me.ptBola22.Image = CType(resources.GetObject("ptBola22.Image"), System.Drawing.Image)
        Me.ptBola22.InitialImage = CType(resources.GetObject("ptBola22.InitialImage"), System.Drawing.Image)
        Me.ptBola22.Location = New System.Drawing.Point(77, 152)
        Me.ptBola22.Name = "ptBola22"
        Me.ptBola22.Size = New System.Drawing.Size(68, 69)
        Me.ptBola22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola22.TabIndex = 626
        Me.ptBola22.TabStop = False
        '
        'lblBola21
        '
        Me.lblBola21.BackColor = System.Drawing.Color.Red
        Me.lblBola21.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola21.ForeColor = System.Drawing.Color.White
        Me.lblBola21.Location = New System.Drawing.Point(11, 170)
        Me.lblBola21.Name = "lblBola21"
        Me.lblBola21.Size = New System.Drawing.Size(53, 34)
        Me.lblBola21.TabIndex = 625
        Me.lblBola21.Text = "21"
        Me.lblBola21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola21
        '
        Me.ptBola21.BackColor = System.Drawing.Color.Transparent
        Me.ptBola21.Image = CType(resources.GetObject("ptBola21.Image"), System.Drawing.Image)
        Me.ptBola21.InitialImage = CType(resources.GetObject("ptBola21.InitialImage"), System.Drawing.Image)
        Me.ptBola21.Location = New System.Drawing.Point(3, 152)
        Me.ptBola21.Name = "ptBola21"
        Me.ptBola21.Size = New System.Drawing.Size(68, 69)
        Me.ptBola21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola21.TabIndex = 624
        Me.ptBola21.TabStop = False
        '
        'lblBola20
        '
        Me.lblBola20.BackColor = System.Drawing.Color.Red
        Me.lblBola20.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola20.ForeColor = System.Drawing.Color.White
        Me.lblBola20.Location = New System.Drawing.Point(677, 95)
        Me.lblBola20.Name = "lblBola20"
        Me.lblBola20.Size = New System.Drawing.Size(53, 34)
        Me.lblBola20.TabIndex = 623
        Me.lblBola20.Text = "20"
        Me.lblBola20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola20
        '
        Me.ptBola20.BackColor = System.Drawing.Color.Transparent
        Me.ptBola20.Image = CType(resources.GetObject("ptBola20.Image"), System.Drawing.Image)
        Me.ptBola20.InitialImage = CType(resources.GetObject("ptBola20.InitialImage"), System.Drawing.Image)
        Me.ptBola20.Location = New System.Drawing.Point(669, 77)
        Me.ptBola20.Name = "ptBola20"
        Me.ptBola20.Size = New System.Drawing.Size(68, 69)
        Me.ptBola20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola20.TabIndex = 622
        Me.ptBola20.TabStop = False
        '
        'lblBola19
        '
        Me.lblBola19.BackColor = System.Drawing.Color.Red
        Me.lblBola19.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola19.ForeColor = System.Drawing.Color.White
        Me.lblBola19.Location = New System.Drawing.Point(603, 95)
        Me.lblBola19.Name = "lblBola19"
        Me.lblBola19.Size = New System.Drawing.Size(53, 34)
        Me.lblBola19.TabIndex = 621
        Me.lblBola19.Text = "19"
        Me.lblBola19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola19
        '
        Me.ptBola19.BackColor = System.Drawing.Color.Transparent
        Me.ptBola19.Image = CType(resources.GetObject("ptBola19.Image"), System.Drawing.Image)
        Me.ptBola19.InitialImage = CType(resources.GetObject("ptBola19.InitialImage"), System.Drawing.Image)
        Me.ptBola19.Location = New System.Drawing.Point(595, 77)
        Me.ptBola19.Name = "ptBola19"
        Me.ptBola19.Size = New System.Drawing.Size(68, 69)
        Me.ptBola19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola19.TabIndex = 620
        Me.ptBola19.TabStop = False
        '
        'lblBola18
        '
        Me.lblBola18.BackColor = System.Drawing.Color.Red
        Me.lblBola18.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola18.ForeColor = System.Drawing.Color.White
        Me.lblBola18.Location = New System.Drawing.Point(529, 95)
        Me.lblBola18.Name = "lblBola18"
        Me.lblBola18.Size = New System.Drawing.Size(53, 34)
        Me.lblBola18.TabIndex = 619
        Me.lblBola18.Text = "18"
        Me.lblBola18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola18
        '
        Me.ptBola18.BackColor = System.Drawing.Color.Transparent
        Me.ptBola18.Image = CType(resources.GetObject("ptBola18.Image"), System.Drawing.Image)
        Me.ptBola18.InitialImage = CType(resources.GetObject("ptBola18.InitialImage"), System.Drawing.Image)
        Me.ptBola18.Location = New System.Drawing.Point(521, 77)
        Me.ptBola18.Name = "ptBola18"
        Me.ptBola18.Size = New System.Drawing.Size(68, 69)
        Me.ptBola18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola18.TabIndex = 618
        Me.ptBola18.TabStop = False
        '
        'lblBola17
        '
        Me.lblBola17.BackColor = System.Drawing.Color.Red
        Me.lblBola17.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola17.ForeColor = System.Drawing.Color.White
        Me.lblBola17.Location = New System.Drawing.Point(455, 95)
        Me.lblBola17.Name = "lblBola17"
        Me.lblBola17.Size = New System.Drawing.Size(53, 34)
        Me.lblBola17.TabIndex = 617
        Me.lblBola17.Text = "17"
        Me.lblBola17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola17
        '
        Me.ptBola17.BackColor = System.Drawing.Color.Transparent
        Me.ptBola17.Image = CType(resources.GetObject("ptBola17.Image"), System.Drawing.Image)
        Me.ptBola17.InitialImage = CType(resources.GetObject("ptBola17.InitialImage"), System.Drawing.Image)
        Me.ptBola17.Location = New System.Drawing.Point(447, 77)
        Me.ptBola17.Name = "ptBola17"
        Me.ptBola17.Size = New System.Drawing.Size(68, 69)
        Me.ptBola17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola17.TabIndex = 616
        Me.ptBola17.TabStop = False
        '
        'lblBola16
        '
        Me.lblBola16.BackColor = System.Drawing.Color.Red
        Me.lblBola16.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola16.ForeColor = System.Drawing.Color.White
        Me.lblBola16.Location = New System.Drawing.Point(381, 95)
        Me.lblBola16.Name = "lblBola16"
        Me.lblBola16.Size = New System.Drawing.Size(53, 34)
        Me.lblBola16.TabIndex = 615
        Me.lblBola16.Text = "16"
        Me.lblBola16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola16
        '
        Me.ptBola16.BackColor = System.Drawing.Color.Transparent
        Me.ptBola16.Image = CType(resources.GetObject("ptBola16.Image"), System.Drawing.Image)
        Me.ptBola16.InitialImage = CType(resources.GetObject("ptBola16.InitialImage"), System.Drawing.Image)
        Me.ptBola16.Location = New System.Drawing.Point(373, 77)
        Me.ptBola16.Name = "ptBola16"
        Me.ptBola16.Size = New System.Drawing.Size(68, 69)
        Me.ptBola16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola16.TabIndex = 614
        Me.ptBola16.TabStop = False
        '
        'lblBola15
        '
        Me.lblBola15.BackColor = System.Drawing.Color.Red
        Me.lblBola15.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola15.ForeColor = System.Drawing.Color.White
        Me.lblBola15.Location = New System.Drawing.Point(307, 95)
        Me.lblBola15.Name = "lblBola15"
        Me.lblBola15.Size = New System.Drawing.Size(53, 34)
        Me.lblBola15.TabIndex = 613
        Me.lblBola15.Text = "15"
        Me.lblBola15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola15
        '
        Me.ptBola15.BackColor = System.Drawing.Color.Transparent
        Me.ptBola15.Image = CType(resources.GetObject("ptBola15.Image"), System.Drawing.Image)
        Me.ptBola15.InitialImage = CType(resources.GetObject("ptBola15.InitialImage"), System.Drawing.Image)
        Me.ptBola15.Location = New System.Drawing.Point(299, 77)
        Me.ptBola15.Name = "ptBola15"
        Me.ptBola15.Size = New System.Drawing.Size(68, 69)
        Me.ptBola15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola15.TabIndex = 612
        Me.ptBola15.TabStop = False
        '
        'lblBola14
        '
        Me.lblBola14.BackColor = System.Drawing.Color.Red
        Me.lblBola14.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola14.ForeColor = System.Drawing.Color.White
        Me.lblBola14.Location = New System.Drawing.Point(233, 95)
        Me.lblBola14.Name = "lblBola14"
        Me.lblBola14.Size = New System.Drawing.Size(53, 34)
        Me.lblBola14.TabIndex = 611
        Me.lblBola14.Text = "14"
        Me.lblBola14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola14
        '
        Me.ptBola14.BackColor = System.Drawing.Color.Transparent
        Me.ptBola14.Image = CType(resources.GetObject("ptBola14.Image"), System.Drawing.Image)
        Me.ptBola14.InitialImage = CType(resources.GetObject("ptBola14.InitialImage"), System.Drawing.Image)
        Me.ptBola14.Location = New System.Drawing.Point(225, 77)
        Me.ptBola14.Name = "ptBola14"
        Me.ptBola14.Size = New System.Drawing.Size(68, 69)
        Me.ptBola14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola14.TabIndex = 610
        Me.ptBola14.TabStop = False
        '
        'lblBola13
        '
        Me.lblBola13.BackColor = System.Drawing.Color.Red
        Me.lblBola13.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola13.ForeColor = System.Drawing.Color.White
        Me.lblBola13.Location = New System.Drawing.Point(159, 95)
        Me.lblBola13.Name = "lblBola13"
        Me.lblBola13.Size = New System.Drawing.Size(53, 34)
        Me.lblBola13.TabIndex = 609
        Me.lblBola13.Text = "13"
        Me.lblBola13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola13
        '
        Me.ptBola13.BackColor = System.Drawing.Color.Transparent
        Me.ptBola13.Image = CType(resources.GetObject("ptBola13.Image"), System.Drawing.Image)
        Me.ptBola13.InitialImage = CType(resources.GetObject("ptBola13.InitialImage"), System.Drawing.Image)
        Me.ptBola13.Location = New System.Drawing.Point(151, 77)
        Me.ptBola13.Name = "ptBola13"
        Me.ptBola13.Size = New System.Drawing.Size(68, 69)
        Me.ptBola13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola13.TabIndex = 608
        Me.ptBola13.TabStop = False
        '
        'lblBola12
        '
        Me.lblBola12.BackColor = System.Drawing.Color.Red
        Me.lblBola12.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola12.ForeColor = System.Drawing.Color.White
        Me.lblBola12.Location = New System.Drawing.Point(85, 95)
        Me.lblBola12.Name = "lblBola12"
        Me.lblBola12.Size = New System.Drawing.Size(53, 34)
        Me.lblBola12.TabIndex = 607
        Me.lblBola12.Text = "12"
        Me.lblBola12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola12
        '
        Me.ptBola12.BackColor = System.Drawing.Color.Transparent
        Me.ptBola12.Image = CType(resources.GetObject("ptBola12.Image"), System.Drawing.Image)
        Me.ptBola12.InitialImage = CType(resources.GetObject("ptBola12.InitialImage"), System.Drawing.Image)
        Me.ptBola12.Location = New System.Drawing.Point(77, 77)
        Me.ptBola12.Name = "ptBola12"
        Me.ptBola12.Size = New System.Drawing.Size(68, 69)
        Me.ptBola12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola12.TabIndex = 606
        Me.ptBola12.TabStop = False
        '
        'lblBola11
        '
        Me.lblBola11.BackColor = System.Drawing.Color.Red
        Me.lblBola11.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola11.ForeColor = System.Drawing.Color.White
        Me.lblBola11.Location = New System.Drawing.Point(11, 95)
        Me.lblBola11.Name = "lblBola11"
        Me.lblBola11.Size = New System.Drawing.Size(53, 34)
        Me.lblBola11.TabIndex = 605
        Me.lblBola11.Text = "11"
        Me.lblBola11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola11
        '
        Me.ptBola11.BackColor = System.Drawing.Color.Transparent
        Me.ptBola11.Image = CType(resources.GetObject("ptBola11.Image"), System.Drawing.Image)
        Me.ptBola11.InitialImage = CType(resources.GetObject("ptBola11.InitialImage"), System.Drawing.Image)
        Me.ptBola11.Location = New System.Drawing.Point(3, 77)
        Me.ptBola11.Name = "ptBola11"
        Me.ptBola11.Size = New System.Drawing.Size(68, 69)
        Me.ptBola11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola11.TabIndex = 604
        Me.ptBola11.TabStop = False
        '
        'lblBola10
        '
        Me.lblBola10.BackColor = System.Drawing.Color.Red
        Me.lblBola10.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola10.ForeColor = System.Drawing.Color.White
        Me.lblBola10.Location = New System.Drawing.Point(677, 20)
        Me.lblBola10.Name = "lblBola10"
        Me.lblBola10.Size = New System.Drawing.Size(53, 34)
        Me.lblBola10.TabIndex = 603
        Me.lblBola10.Text = "10"
        Me.lblBola10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola10
        '
        Me.ptBola10.BackColor = System.Drawing.Color.Transparent
        Me.ptBola10.Image = CType(resources.GetObject("ptBola10.Image"), System.Drawing.Image)
        Me.ptBola10.InitialImage = CType(resources.GetObject("ptBola10.InitialImage"), System.Drawing.Image)
        Me.ptBola10.Location = New System.Drawing.Point(669, 2)
        Me.ptBola10.Name = "ptBola10"
        Me.ptBola10.Size = New System.Drawing.Size(68, 69)
        Me.ptBola10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola10.TabIndex = 602
        Me.ptBola10.TabStop = False
        '
        'lblBola9
        '
        Me.lblBola9.BackColor = System.Drawing.Color.Red
        Me.lblBola9.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola9.ForeColor = System.Drawing.Color.White
        Me.lblBola9.Location = New System.Drawing.Point(603, 20)
        Me.lblBola9.Name = "lblBola9"
        Me.lblBola9.Size = New System.Drawing.Size(53, 34)
        Me.lblBola9.TabIndex = 601
        Me.lblBola9.Text = "9"
        Me.lblBola9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola9
        '
        Me.ptBola9.BackColor = System.Drawing.Color.Transparent
        Me.ptBola9.Image = CType(resources.GetObject("ptBola9.Image"), System.Drawing.Image)
        Me.ptBola9.InitialImage = CType(resources.GetObject("ptBola9.InitialImage"), System.Drawing.Image)
        Me.ptBola9.Location = New System.Drawing.Point(595, 2)
        Me.ptBola9.Name = "ptBola9"
        Me.ptBola9.Size = New System.Drawing.Size(68, 69)
        Me.ptBola9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola9.TabIndex = 600
        Me.ptBola9.TabStop = False
        '
        'lblBola8
        '
        Me.lblBola8.BackColor = System.Drawing.Color.Red
        Me.lblBola8.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola8.ForeColor = System.Drawing.Color.White
        Me.lblBola8.Location = New System.Drawing.Point(529, 20)
        Me.lblBola8.Name = "lblBola8"
        Me.lblBola8.Size = New System.Drawing.Size(53, 34)
        Me.lblBola8.TabIndex = 599
        Me.lblBola8.Text = "8"
        Me.lblBola8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola8
        '
        Me.ptBola8.BackColor = System.Drawing.Color.Transparent
        Me.ptBola8.Image = CType(resources.GetObject("ptBola8.Image"), System.Drawing.Image)
        Me.ptBola8.InitialImage = CType(resources.GetObject("ptBola8.InitialImage"), System.Drawing.Image)
        Me.ptBola8.Location = New System.Drawing.Point(521, 2)
        Me.ptBola8.Name = "ptBola8"
        Me.ptBola8.Size = New System.Drawing.Size(68, 69)
        Me.ptBola8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola8.TabIndex = 598
        Me.ptBola8.TabStop = False
        '
        'lblBola7
        '
        Me.lblBola7.BackColor = System.Drawing.Color.Red
        Me.lblBola7.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola7.ForeColor = System.Drawing.Color.White
        Me.lblBola7.Location = New System.Drawing.Point(455, 20)
        Me.lblBola7.Name = "lblBola7"
        Me.lblBola7.Size = New System.Drawing.Size(53, 34)
        Me.lblBola7.TabIndex = 597
        Me.lblBola7.Text = "7"
        Me.lblBola7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola7
        '
        Me.ptBola7.BackColor = System.Drawing.Color.Transparent
        Me.ptBola7.Image = CType(resources.GetObject("ptBola7.Image"), System.Drawing.Image)
        Me.ptBola7.InitialImage = CType(resources.GetObject("ptBola7.InitialImage"), System.Drawing.Image)
        Me.ptBola7.Location = New System.Drawing.Point(447, 2)
        Me.ptBola7.Name = "ptBola7"
        Me.ptBola7.Size = New System.Drawing.Size(68, 69)
        Me.ptBola7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola7.TabIndex = 596
        Me.ptBola7.TabStop = False
        '
        'lblBola6
        '
        Me.lblBola6.BackColor = System.Drawing.Color.Red
        Me.lblBola6.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola6.ForeColor = System.Drawing.Color.White
        Me.lblBola6.Location = New System.Drawing.Point(381, 20)
        Me.lblBola6.Name = "lblBola6"
        Me.lblBola6.Size = New System.Drawing.Size(53, 34)
        Me.lblBola6.TabIndex = 595
        Me.lblBola6.Text = "6"
        Me.lblBola6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola6
        '
        Me.ptBola6.BackColor = System.Drawing.Color.Transparent
        Me.ptBola6.Image = CType(resources.GetObject("ptBola6.Image"), System.Drawing.Image)
        Me.ptBola6.InitialImage = CType(resources.GetObject("ptBola6.InitialImage"), System.Drawing.Image)
        Me.ptBola6.Location = New System.Drawing.Point(373, 2)
        Me.ptBola6.Name = "ptBola6"
        Me.ptBola6.Size = New System.Drawing.Size(68, 69)
        Me.ptBola6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola6.TabIndex = 594
        Me.ptBola6.TabStop = False
        '
        'lblBola5
        '
        Me.lblBola5.BackColor = System.Drawing.Color.Red
        Me.lblBola5.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola5.ForeColor = System.Drawing.Color.White
        Me.lblBola5.Location = New System.Drawing.Point(307, 20)
        Me.lblBola5.Name = "lblBola5"
        Me.lblBola5.Size = New System.Drawing.Size(53, 34)
        Me.lblBola5.TabIndex = 593
        Me.lblBola5.Text = "5"
        Me.lblBola5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola5
        '
        Me.ptBola5.BackColor = System.Drawing.Color.Transparent
        Me.ptBola5.Image = CType(resources.GetObject("ptBola5.Image"), System.Drawing.Image)
        Me.ptBola5.InitialImage = CType(resources.GetObject("ptBola5.InitialImage"), System.Drawing.Image)
        Me.ptBola5.Location = New System.Drawing.Point(299, 2)
        Me.ptBola5.Name = "ptBola5"
        Me.ptBola5.Size = New System.Drawing.Size(68, 69)
        Me.ptBola5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola5.TabIndex = 592
        Me.ptBola5.TabStop = False
        '
        'lblBola4
        '
        Me.lblBola4.BackColor = System.Drawing.Color.Red
        Me.lblBola4.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola4.ForeColor = System.Drawing.Color.White
        Me.lblBola4.Location = New System.Drawing.Point(233, 20)
        Me.lblBola4.Name = "lblBola4"
        Me.lblBola4.Size = New System.Drawing.Size(53, 34)
        Me.lblBola4.TabIndex = 591
        Me.lblBola4.Text = "4"
        Me.lblBola4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola4
        '
        Me.ptBola4.BackColor = System.Drawing.Color.Transparent
        Me.ptBola4.Image = CType(resources.GetObject("ptBola4.Image"), System.Drawing.Image)
        Me.ptBola4.InitialImage = CType(resources.GetObject("ptBola4.InitialImage"), System.Drawing.Image)
        Me.ptBola4.Location = New System.Drawing.Point(225, 2)
        Me.ptBola4.Name = "ptBola4"
        Me.ptBola4.Size = New System.Drawing.Size(68, 69)
        Me.ptBola4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola4.TabIndex = 590
        Me.ptBola4.TabStop = False
        '
        'lblBola3
        '
        Me.lblBola3.BackColor = System.Drawing.Color.Red
        Me.lblBola3.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola3.ForeColor = System.Drawing.Color.White
        Me.lblBola3.Location = New System.Drawing.Point(159, 20)
        Me.lblBola3.Name = "lblBola3"
        Me.lblBola3.Size = New System.Drawing.Size(53, 34)
        Me.lblBola3.TabIndex = 589
        Me.lblBola3.Text = "3"
        Me.lblBola3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola3
        '
        Me.ptBola3.BackColor = System.Drawing.Color.Transparent
        Me.ptBola3.Image = CType(resources.GetObject("ptBola3.Image"), System.Drawing.Image)
        Me.ptBola3.InitialImage = CType(resources.GetObject("ptBola3.InitialImage"), System.Drawing.Image)
        Me.ptBola3.Location = New System.Drawing.Point(151, 2)
        Me.ptBola3.Name = "ptBola3"
        Me.ptBola3.Size = New System.Drawing.Size(68, 69)
        Me.ptBola3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola3.TabIndex = 588
        Me.ptBola3.TabStop = False
        '
        'lblBola2
        '
        Me.lblBola2.BackColor = System.Drawing.Color.Red
        Me.lblBola2.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola2.ForeColor = System.Drawing.Color.White
        Me.lblBola2.Location = New System.Drawing.Point(85, 20)
        Me.lblBola2.Name = "lblBola2"
        Me.lblBola2.Size = New System.Drawing.Size(53, 34)
        Me.lblBola2.TabIndex = 587
        Me.lblBola2.Text = "2"
        Me.lblBola2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola2
        '
        Me.ptBola2.BackColor = System.Drawing.Color.Transparent
        Me.ptBola2.Image = CType(resources.GetObject("ptBola2.Image"), System.Drawing.Image)
        Me.ptBola2.InitialImage = CType(resources.GetObject("ptBola2.InitialImage"), System.Drawing.Image)
        Me.ptBola2.Location = New System.Drawing.Point(77, 2)
        Me.ptBola2.Name = "ptBola2"
        Me.ptBola2.Size = New System.Drawing.Size(68, 69)
        Me.ptBola2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola2.TabIndex = 586
        Me.ptBola2.TabStop = False
        '
        'lblBola1
        '
        Me.lblBola1.BackColor = System.Drawing.Color.Red
        Me.lblBola1.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBola1.ForeColor = System.Drawing.Color.White
        Me.lblBola1.Location = New System.Drawing.Point(11, 20)
        Me.lblBola1.Name = "lblBola1"
        Me.lblBola1.Size = New System.Drawing.Size(53, 34)
        Me.lblBola1.TabIndex = 585
        Me.lblBola1.Text = "1"
        Me.lblBola1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptBola1
        '
        Me.ptBola1.BackColor = System.Drawing.Color.Transparent
        Me.ptBola1.Image = CType(resources.GetObject("ptBola1.Image"), System.Drawing.Image)
        Me.ptBola1.InitialImage = CType(resources.GetObject("ptBola1.InitialImage"), System.Drawing.Image)
        Me.ptBola1.Location = New System.Drawing.Point(3, 2)
        Me.ptBola1.Name = "ptBola1"
        Me.ptBola1.Size = New System.Drawing.Size(68, 69)
        Me.ptBola1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptBola1.TabIndex = 584
        Me.ptBola1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.btnEstablecerLicencia)
        Me.Panel2.Controls.Add(Me.btnComprobacionManual)
        Me.Panel2.Controls.Add(Me.btnDinero)
        Me.Panel2.Controls.Add(Me.btnBingo)
        Me.Panel2.Controls.Add(Me.btnLinea)
        Me.Panel2.Controls.Add(Me.btnCartonesSerie)
        Me.Panel2.Controls.Add(Me.btnAyuda)
        Me.Panel2.Controls.Add(Me.btnAcercaDe)
        Me.Panel2.Controls.Add(Me.btnLicencia)
        Me.Panel2.Controls.Add(Me.btnConfiguracion)
        Me.Panel2.Controls.Add(Me.btnCartones)
        Me.Panel2.Controls.Add(Me.btnPausa)
        Me.Panel2.Controls.Add(Me.btnNuevoSorteo)
        Me.Panel2.Location = New System.Drawing.Point(5, 326)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(193, 415)
        Me.Panel2.TabIndex = 780
        '
        'btnEstablecerLicencia
        '
        Me.btnEstablecerLicencia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEstablecerLicencia.Image = CType(resources.GetObject("btnEstablecerLicencia.Image"), System.Drawing.Image)
        Me.btnEstablecerLicencia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEstablecerLicencia.Location = New System.Drawing.Point(7, 339)
        Me.btnEstablecerLicencia.Name = "btnEstablecerLicencia"
        Me.btnEstablecerLicencia.Size = New System.Drawing.Size(111, 34)
        Me.btnEstablecerLicencia.TabIndex = 780
        Me.btnEstablecerLicencia.Text = "Licencia juego"
        Me.btnEstablecerLicencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEstablecerLicencia.UseVisualStyleBackColor = True
        '
        'btnComprobacionManual
        '
        Me.btnComprobacionManual.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnComprobacionManual.Location = New System.Drawing.Point(6, 159)
        Me.btnComprobacionManual.Name = "btnComprobacionManual"
        Me.btnComprobacionManual.Size = New System.Drawing.Size(174, 34)
        Me.btnComprobacionManual.TabIndex = 779
        Me.btnComprobacionManual.Text = "Comprobar si cartón tiene premio"
        Me.btnComprobacionManual.UseVisualStyleBackColor = True
        '
        'btnDinero
        '
        Me.btnDinero.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDinero.Image = CType(resources.GetObject("btnDinero.Image"), System.Drawing.Image)
        Me.btnDinero.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDinero.Location = New System.Drawing.Point(6, 260)
        Me.btnDinero.Name = "btnDinero"
        Me.btnDinero.Size = New System.Drawing.Size(174, 34)
        Me.btnDinero.TabIndex = 778
        Me.btnDinero.Text = "Cantidad dinero en juego   "
        Me.btnDinero.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDinero.UseVisualStyleBackColor = True
        '
        'btnBingo
        '
        Me.btnBingo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBingo.Image = CType(resources.GetObject("btnBingo.Image"), System.Drawing.Image)
        Me.btnBingo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBingo.Location = New System.Drawing.Point(95, 199)
        Me.btnBingo.Name = "btnBingo"
        Me.btnBingo.Size = New System.Drawing.Size(85, 55)
        Me.btnBingo.TabIndex = 777
        Me.btnBingo.Text = "Cantar bingo"
        Me.btnBingo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBingo.UseVisualStyleBackColor = True
        '
        'btnLinea
        '
        Me.btnLinea.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLinea.Image = CType(resources.GetObject("btnLinea.Image"), System.Drawing.Image)
        Me.btnLinea.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLinea.Location = New System.Drawing.Point(6, 199)
        Me.btnLinea.Name = "btnLinea"
        Me.btnLinea.Size = New System.Drawing.Size(85, 55)
        Me.btnLinea.TabIndex = 776
        Me.btnLinea.Text = "Cantar línea"
        Me.btnLinea.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLinea.UseVisualStyleBackColor = True
        '
        'btnCartonesSerie
        '
        Me.btnCartonesSerie.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCartonesSerie.Location = New System.Drawing.Point(6, 120)
        Me.btnCartonesSerie.Name = "btnCartonesSerie"
        Me.btnCartonesSerie.Size = New System.Drawing.Size(174, 34)
        Me.btnCartonesSerie.TabIndex = 775
        Me.btnCartonesSerie.Text = "Jugar con cartones de Pc Bingo"
        Me.btnCartonesSerie.UseVisualStyleBackColor = True
        '
        'btnAyuda
        '
        Me.btnAyuda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAyuda.Location = New System.Drawing.Point(124, 345)
        Me.btnAyuda.Name = "btnAyuda"
        Me.btnAyuda.Size = New System.Drawing.Size(56, 60)
        Me.btnAyuda.TabIndex = 774
        Me.btnAyuda.Text = "Ayuda"
        Me.btnAyuda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAyuda.UseVisualStyleBackColor = True
        '
        'btnAcercaDe
        '
        Me.btnAcercaDe.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAcercaDe.Image = CType(resources.GetObject("btnAcercaDe.Image"), System.Drawing.Image)
        Me.btnAcercaDe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAcercaDe.Location = New System.Drawing.Point(7, 377)
        Me.btnAcercaDe.Name = "btnAcercaDe"
        Me.btnAcercaDe.Size = New System.Drawing.Size(111, 34)
        Me.btnAcercaDe.TabIndex = 773
        Me.btnAcercaDe.Text = "Acerca de..."
        Me.btnAcercaDe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAcercaDe.UseVisualStyleBackColor = True
        '
        'btnLicencia
        '
        Me.btnLicencia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLicencia.Image = CType(resources.GetObject("btnLicencia.Image"), System.Drawing.Image)
        Me.btnLicencia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLicencia.Location = New System.Drawing.Point(7, 300)
        Me.btnLicencia.Name = "btnLicencia"
        Me.btnLicencia.Size = New System.Drawing.Size(173, 34)
        Me.btnLicencia.TabIndex = 772
        Me.btnLicencia.Text = "Cómo obtener la Licencia  "
        Me.btnLicencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLicencia.UseVisualStyleBackColor = True
        '
        'btnConfiguracion
        '
        Me.btnConfiguracion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnConfiguracion.Image = CType(resources.GetObject("btnConfiguracion.Image"), System.Drawing.Image)
        Me.btnConfiguracion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnConfiguracion.Location = New System.Drawing.Point(6, 61)
        Me.btnConfiguracion.Name = "btnConfiguracion"
        Me.btnConfiguracion.Size = New System.Drawing.Size(80, 53)
        Me.btnConfiguracion.TabIndex = 770
        Me.btnConfiguracion.Text = "Configuración"
        Me.btnConfiguracion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnConfiguracion.UseVisualStyleBackColor = True
        '
        'btnCartones
        '
        Me.btnCartones.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCartones.Image = CType(resources.GetObject("btnCartones.Image"), System.Drawing.Image)
        Me.btnCartones.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCartones.Location = New System.Drawing.Point(95, 61)
        Me.btnCartones.Name = "btnCartones"
        Me.btnCartones.Size = New System.Drawing.Size(85, 53)
        Me.btnCartones.TabIndex = 769
        Me.btnCartones.Text = "Cartones"
        Me.btnCartones.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCartones.UseVisualStyleBackColor = True
        '
        'btnPausa
        '
        Me.btnPausa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPausa.Image = CType(resources.GetObject("btnPausa.Image"), System.Drawing.Image)
        Me.btnPausa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPausa.Location = New System.Drawing.Point(95, 3)
        Me.btnPausa.Name = "btnPausa"
        Me.btnPausa.Size = New System.Drawing.Size(85, 52)
        Me.btnPausa.TabIndex = 768
        Me.btnPausa.Text = "Pausar sorteo"
        Me.btnPausa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPausa.UseVisualStyleBackColor = True
        '
        'btnNuevoSorteo
        '
        Me.btnNuevoSorteo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnNuevoSorteo.Image = CType(resources.GetObject("btnNuevoSorteo.Image"), System.Drawing.Image)
        Me.btnNuevoSorteo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNuevoSorteo.Location = New System.Drawing.Point(6, 3)
        Me.btnNuevoSorteo.Name = "btnNuevoSorteo"
        Me.btnNuevoSorteo.Size = New System.Drawing.Size(80, 52)
        Me.btnNuevoSorteo.TabIndex = 767
        Me.btnNuevoSorteo.Text = "Nuevo sorteo"
        Me.btnNuevoSorteo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNuevoSorteo.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.lblPausa)
        Me.Panel1.Controls.Add(Me.pcSorteando)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblBolaSorteada)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lblBolasExtraidas)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.lblBolaAnterior)
        Me.Panel1.Controls.Add(Me.pcBolaAnterior)
        Me.Panel1.Controls.Add(Me.pcBolaSorteada)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(193, 297)
        Me.Panel1.TabIndex = 766
        '
        'lblPausa
        '
        Me.lblPausa.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPausa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPausa.Location = New System.Drawing.Point(12, 30)
        Me.lblPausa.Name = "lblPausa"
        Me.lblPausa.Size = New System.Drawing.Size(168, 125)
        Me.lblPausa.TabIndex = 767
        Me.lblPausa.Text = "Pausa"
        Me.lblPausa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPausa.Visible = False
        '
        'pcSorteando
        '
        Me.pcSorteando.BackColor = System.Drawing.Color.Transparent
        Me.pcSorteando.Image = CType(resources.GetObject("pcSorteando.Image"), System.Drawing.Image)
        Me.pcSorteando.Location = New System.Drawing.Point(35, 30)
        Me.pcSorteando.Name = "pcSorteando"
        Me.pcSorteando.Size = New System.Drawing.Size(122, 125)
        Me.pcSorteando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcSorteando.TabIndex = 764
        Me.pcSorteando.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(34, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 23)
        Me.Label10.TabIndex = 765
        Me.Label10.Text = "Bola Sorteada"
        '
        'lblBolaSorteada
        '
        Me.lblBolaSorteada.BackColor = System.Drawing.Color.Red
        Me.lblBolaSorteada.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBolaSorteada.ForeColor = System.Drawing.Color.White
        Me.lblBolaSorteada.Image = CType(resources.GetObject("lblBolaSorteada.Image"), System.Drawing.Image)
        Me.lblBolaSorteada.Location = New System.Drawing.Point(50, 68)
        Me.lblBolaSorteada.Name = "lblBolaSorteada"
        Me.lblBolaSorteada.Size = New System.Drawing.Size(93, 63)
        Me.lblBolaSorteada.TabIndex = 769
        Me.lblBolaSorteada.Text = "90"
        Me.lblBolaSorteada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBolaSorteada.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(103, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 46)
        Me.Label14.TabIndex = 768
        Me.Label14.Text = "Bolas extraídas"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(10, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 46)
        Me.Label13.TabIndex = 767
        Me.Label13.Text = "Bola anterior"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblBolasExtraidas
        '
        Me.lblBolasExtraidas.BackColor = System.Drawing.Color.Red
        Me.lblBolasExtraidas.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBolasExtraidas.ForeColor = System.Drawing.Color.White
        Me.lblBolasExtraidas.Image = CType(resources.GetObject("lblBolasExtraidas.Image"), System.Drawing.Image)
        Me.lblBolasExtraidas.Location = New System.Drawing.Point(117, 235)
        Me.lblBolasExtraidas.Name = "lblBolasExtraidas"
        Me.lblBolasExtraidas.Size = New System.Drawing.Size(53, 34)
        Me.lblBolasExtraidas.TabIndex = 667
        Me.lblBolasExtraidas.Text = "--"
        Me.lblBolasExtraidas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.InitialImage = CType(resources.GetObject("PictureBox10.InitialImage"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(105, 209)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(75, 75)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 666
        Me.PictureBox10.TabStop = False
        '
        'lblBolaAnterior
        '
        Me.lblBolaAnterior.BackColor = System.Drawing.Color.Red
        Me.lblBolaAnterior.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBolaAnterior.ForeColor = System.Drawing.Color.White
        Me.lblBolaAnterior.Image = CType(resources.GetObject("lblBolaAnterior.Image"), System.Drawing.Image)
        Me.lblBolaAnterior.Location = New System.Drawing.Point(25, 235)
        Me.lblBolaAnterior.Name = "lblBolaAnterior"
        Me.lblBolaAnterior.Size = New System.Drawing.Size(53, 34)
        Me.lblBolaAnterior.TabIndex = 665
        Me.lblBolaAnterior.Text = "--"
        Me.lblBolaAnterior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pcBolaAnterior
        '
        Me.pcBolaAnterior.BackColor = System.Drawing.Color.Transparent
        Me.pcBolaAnterior.Image = CType(resources.GetObject("pcBolaAnterior.Image"), System.Drawing.Image)
        Me.pcBolaAnterior.InitialImage = CType(resources.GetObject("pcBolaAnterior.InitialImage"), System.Drawing.Image)
        Me.pcBolaAnterior.Location = New System.Drawing.Point(13, 209)
        Me.pcBolaAnterior.Name = "pcBolaAnterior"
        Me.pcBolaAnterior.Size = New System.Drawing.Size(75, 75)
        Me.pcBolaAnterior.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcBolaAnterior.TabIndex = 664
        Me.pcBolaAnterior.TabStop = False
        '
        'pcBolaSorteada
        '
        Me.pcBolaSorteada.BackColor = System.Drawing.Color.Transparent
        Me.pcBolaSorteada.Image = CType(resources.GetObject("pcBolaSorteada.Image"), System.Drawing.Image)
        Me.pcBolaSorteada.InitialImage = CType(resources.GetObject("pcBolaSorteada.InitialImage"), System.Drawing.Image)
        Me.pcBolaSorteada.Location = New System.Drawing.Point(35, 30)
        Me.pcBolaSorteada.Name = "pcBolaSorteada"
        Me.pcBolaSorteada.Size = New System.Drawing.Size(122, 125)
        Me.pcBolaSorteada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcBolaSorteada.TabIndex = 770
        Me.pcBolaSorteada.TabStop = False
        '
        'tTiempoEntreBolas
        '
        Me.tTiempoEntreBolas.Interval = 2000
        '
        'imgIconos
        '
        Me.imgIconos.ImageStream = CType(resources.GetObject("imgIconos.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIconos.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIconos.Images.SetKeyName(0, "Stop.ico")
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(969, 754)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox20)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(960, 717)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pc Bingo 2.0"
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.panelBolas.ResumeLayout(False)
        CType(Me.ptBola90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptBola1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pcSorteando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcBolaAnterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcBolaSorteada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
