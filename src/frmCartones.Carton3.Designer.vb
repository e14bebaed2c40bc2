Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC2N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2N01 As System.Windows.Forms.TextBox
    Friend WithEvents pSombraCarton2 As System.Windows.Forms.Panel
    Friend WithEvents pPanelCartones As System.Windows.Forms.Panel
    Friend WithEvents pCarton3 As System.Windows.Forms.Panel
    Friend WithEvents txtC3N27 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N21 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N18 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N15 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N12 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N09 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N06 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N03 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N26 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N23 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N20 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N14 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N11 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N08 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N05 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N02 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N25 As System.Windows.Forms.TextBox
End Class
