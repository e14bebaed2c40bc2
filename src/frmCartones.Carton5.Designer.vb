Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC4N02 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N25 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N22 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N19 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N16 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N13 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N07 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N04 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4N01 As System.Windows.Forms.TextBox
    Friend WithEvents pSombraCarton3 As System.Windows.Forms.Panel
    Friend WithEvents pSombraCarton4 As System.Windows.Forms.Panel
    Friend WithEvents pCarton5 As System.Windows.Forms.Panel
    Friend WithEvents txtC5N27 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N24 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N21 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N18 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N15 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N12 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N09 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N06 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N03 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N26 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N23 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N20 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N17 As System.Windows.Forms.TextBox
    Friend WithEvents txtC5N14 As System.Windows.Forms.TextBox
End Class
