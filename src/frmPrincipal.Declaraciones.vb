' Declares the main form's designer controls for balls 24 to 62, each as a Label and PictureBox
' pair, plus an image list, a panel and two buttons. It also holds the form-level fields that the
' draw logic in frmPrincipal.vb shares. WithEvents lets the Handles clauses in the other part of
' the class bind to these controls. The prize fields are refilled on every automatic prize check
' and handed together to frmPremios. nBola and bComprobarLinea carry state from one timer tick to
' the next.
Imports Access
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Ball N is shown by the pair lblBolaN and ptBolaN. CambiarColorBola picks the pair by number.
    ''' InicializarBolas reaches the pairs only through panelBolas.Controls, so a pair placed
    ''' outside panelBolas would not be reset to red.
    ''' </summary>
    Friend WithEvents lblBola62 As System.Windows.Forms.Label
    Friend WithEvents ptBola62 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola61 As System.Windows.Forms.Label
    Friend WithEvents ptBola61 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola60 As System.Windows.Forms.Label
    Friend WithEvents ptBola60 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola59 As System.Windows.Forms.Label
    Friend WithEvents ptBola59 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola58 As System.Windows.Forms.Label
    Friend WithEvents ptBola58 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola57 As System.Windows.Forms.Label
    Friend WithEvents ptBola57 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola56 As System.Windows.Forms.Label
    Friend WithEvents ptBola56 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola55 As System.Windows.Forms.Label
    Friend WithEvents ptBola55 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola54 As System.Windows.Forms.Label
    Friend WithEvents ptBola54 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola53 As System.Windows.Forms.Label
    Friend WithEvents ptBola53 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola52 As System.Windows.Forms.Label
    Friend WithEvents ptBola52 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola51 As System.Windows.Forms.Label
    Friend WithEvents ptBola51 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola50 As System.Windows.Forms.Label
    Friend WithEvents ptBola50 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola49 As System.Windows.Forms.Label
    Friend WithEvents ptBola49 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola48 As System.Windows.Forms.Label
    Friend WithEvents ptBola48 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola47 As System.Windows.Forms.Label
    Friend WithEvents ptBola47 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola46 As System.Windows.Forms.Label
    Friend WithEvents ptBola46 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola45 As System.Windows.Forms.Label
    Friend WithEvents ptBola45 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola44 As System.Windows.Forms.Label
    Friend WithEvents ptBola44 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola43 As System.Windows.Forms.Label
    Friend WithEvents ptBola43 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola42 As System.Windows.Forms.Label
    Friend WithEvents ptBola42 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola41 As System.Windows.Forms.Label
    Friend WithEvents ptBola41 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola40 As System.Windows.Forms.Label
    Friend WithEvents ptBola40 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola39 As System.Windows.Forms.Label
    Friend WithEvents ptBola39 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola38 As System.Windows.Forms.Label
    Friend WithEvents ptBola38 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola37 As System.Windows.Forms.Label
    Friend WithEvents ptBola37 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola36 As System.Windows.Forms.Label
    Friend WithEvents ptBola36 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola35 As System.Windows.Forms.Label
    Friend WithEvents ptBola35 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola34 As System.Windows.Forms.Label
    Friend WithEvents ptBola34 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola33 As System.Windows.Forms.Label
    Friend WithEvents ptBola33 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola32 As System.Windows.Forms.Label
    Friend WithEvents ptBola32 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola31 As System.Windows.Forms.Label
    Friend WithEvents ptBola31 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola30 As System.Windows.Forms.Label
    Friend WithEvents ptBola30 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola29 As System.Windows.Forms.Label
    Friend WithEvents ptBola29 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola28 As System.Windows.Forms.Label
    Friend WithEvents ptBola28 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola27 As System.Windows.Forms.Label
    Friend WithEvents ptBola27 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola26 As System.Windows.Forms.Label
    Friend WithEvents ptBola26 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola25 As System.Windows.Forms.Label
    Friend WithEvents ptBola25 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBola24 As System.Windows.Forms.Label
    Friend WithEvents ptBola24 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Its click handler opens the manual card check and passes it the balls drawn so far in the
    ''' current game.
    ''' </summary>
    Friend WithEvents btnComprobacionManual As System.Windows.Forms.Button
    Friend WithEvents imgIconos As System.Windows.Forms.ImageList
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Opens frmLicencia without blocking, unlike the other buttons of the form, whose dialogs are
    ''' modal.
    ''' </summary>
    Friend WithEvents btnEstablecerLicencia As System.Windows.Forms.Button

#Region "Declaraciones"
    ''' <summary>
    ''' Number of the last ball taken from NUMEROS_SORTEO by the timer tick; InicializarBolas puts
    ''' it back to 0. CambiarColorBola has a parameter with the same name, so this field is not used
    ''' inside that method.
    ''' </summary>
    Dim nBola As Integer
    ''' <summary>
    ''' Series of the last prized card appended during a prize check; each new prize overwrites it.
    ''' </summary>
    Dim nSeriePremio As Integer   'Numero de serie con premio.
    ''' <summary>
    ''' This list and the two below are parallel: entry i of each describes one prize, as series,
    ''' card and type. All three are replaced by new lists at the start of every check, so they hold
    ''' only what the latest check found.
    ''' </summary>
    Dim aCartonesPremiados As ArrayList     'Array con los cartones premiados.
    Dim aSeriesPremio As ArrayList          'Array con las series premiadas.
    Dim aTipoPremioCarton As ArrayList      'Array con el orden de los premios en los cartones.
    ''' <summary>
    ''' Prize type of the card being examined, set just before the card is added to the type list.
    ''' </summary>
    Dim eTipoPremioCarton As General.TipoPremioEnCarton
    ''' <summary>
    ''' True from the start of each draw until a line is confirmed, either by a claim or by the
    ''' automatic check. While it is false, cards with one or two complete lines are ignored and
    ''' only a bingo is looked for.
    ''' </summary>
    Dim bComprobarLinea As Boolean          'Indica si hay que comprobar si hay nueva linea.
#End Region

#Region "Enumeraciones"
#End Region

End Class
