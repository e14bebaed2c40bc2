Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents pCarton1 As System.Windows.Forms.Panel
    Friend WithEvents txtC1N01 As System.Windows.Forms.TextBox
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
End Class
