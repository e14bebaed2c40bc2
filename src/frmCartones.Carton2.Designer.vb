Partial Class frmCartones
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC1N10 As TextBox
    Friend WithEvents txtC1N07 As TextBox
    Friend WithEvents txtC1N04 As TextBox
    Friend WithEvents pSombraCarton1 As Panel
    Friend WithEvents pCarton2 As Panel
    Friend WithEvents txtC2N27 As TextBox
    Friend WithEvents txtC2N24 As TextBox
    Friend WithEvents txtC2N21 As TextBox
    Friend WithEvents txtC2N18 As TextBox
    Friend WithEvents txtC2N15 As TextBox
    Friend WithEvents txtC2N12 As TextBox
    Friend WithEvents txtC2N09 As TextBox
    Friend WithEvents txtC2N06 As TextBox
    Friend WithEvents txtC2N03 As TextBox
    Friend WithEvents txtC2N26 As TextBox
    Friend WithEvents txtC2N23 As TextBox
    Friend WithEvents txtC2N20 As TextBox
    Friend WithEvents txtC2N17 As TextBox
    Friend WithEvents txtC2N14 As TextBox
    Friend WithEvents txtC2N11 As TextBox
    Friend WithEvents txtC2N08 As TextBox
    Friend WithEvents txtC2N05 As TextBox
    Friend WithEvents txtC2N02 As TextBox
    Friend WithEvents txtC2N25 As TextBox
    Friend WithEvents txtC2N22 As TextBox
    Friend WithEvents txtC2N19 As TextBox
    Friend WithEvents txtC2N16 As TextBox
End Class
