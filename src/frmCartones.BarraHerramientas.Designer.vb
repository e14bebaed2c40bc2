Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC6N17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N14 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N11 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N08 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N05 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N02 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N25 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N22 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N19 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N16 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N01 As System.Windows.Forms.TextBox
    Friend WithEvents pSombraCarton5 As System.Windows.Forms.Panel
    Friend WithEvents pSombraCarton6 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNuevaSerie As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAbrirSerie As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblCarton6 As System.Windows.Forms.Label
    Friend WithEvents lblCarton5 As System.Windows.Forms.Label
    Friend WithEvents lblCarton4 As System.Windows.Forms.Label
    Friend WithEvents lblCarton3 As System.Windows.Forms.Label
    Friend WithEvents lblCarton2 As System.Windows.Forms.Label
    Friend WithEvents lblCarton1 As System.Windows.Forms.Label
    Friend WithEvents tsbModificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblnombreSerie As System.Windows.Forms.Label
    Friend WithEvents cbseries As System.Windows.Forms.ComboBox
    Friend WithEvents tsbIntroducirNumero As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbIntroducirSimbolo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAyuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAtras As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbsiguiente As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblInformacion As System.Windows.Forms.Label
End Class
