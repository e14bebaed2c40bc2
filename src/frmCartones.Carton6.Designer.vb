Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC5N11 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N08 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N05 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N02 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N25 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N22 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N19 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N16 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N01 As System.Windows.Forms.TextBox
    Friend WithEvents pCarton6 As System.Windows.Forms.Panel
    Friend WithEvents txtC6N27 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N21 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N18 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N15 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N12 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N09 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N06 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N03 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N26 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N23 As System.Windows.Forms.TextBox
    Friend WithEvents txtC6N20 As System.Windows.Forms.TextBox
End Class
