Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC3N22 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N19 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N16 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3N01 As System.Windows.Forms.TextBox
    Friend WithEvents pCarton4 As System.Windows.Forms.Panel
    Friend WithEvents txtC4N27 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N21 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N18 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N15 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N12 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N09 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N06 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N03 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N26 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N23 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N20 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N14 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N11 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N08 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N05 As System.Windows.Forms.TextBox
End Class
