''' <summary>
''' A dialog in which the operator confirms or rejects a called line or bingo. The prize type given
''' to the constructor sets the label and button texts on load. The reject button closes with
''' Cancel. The accept button first shows the prizes window modally, flagged for bingo or line, and
''' then closes with OK.
''' </summary>
Public Class frmCantarPremio
    Private eTipoPremio As TipoPremio 'Determina si se ha cantado bingo o línea
    Private bCorrecto As Boolean

    Public Enum TipoPremio
        linea
        bingo
    End Enum

    Public Sub New(ByVal ePremio As TipoPremio)
        InitializeComponent()
        TIPO_PREMIO = ePremio
        ' Defaults to correct, so closing the window any way other than the reject button reports
        ' OK.
        bCorrecto = True
    End Sub

    Private Sub frmCantarPremio_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The result is decided only here, from bCorrecto, when the form closes.
        If bCorrecto Then
            Me.DialogResult = DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub frmCantarPremio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If TIPO_PREMIO = TipoPremio.linea Then
            lblPremio.Text = "¡Han cantado línea! Compruebe si es correcto con los números que ya han salido."
            btnNoCorrecto.Text = "La línea no ha sido correcta"
            btnCorrecto.Text = "La línea ha sido correcta"
        Else
            lblPremio.Text = "¡Han cantado Bingo! Compruebe si es correcto con los números que ya han salido."
            btnNoCorrecto.Text = "El bingo no ha sido correcto"
            btnCorrecto.Text = "El bingo ha sido correcto"
        End If
    End Sub

    Private Property TIPO_PREMIO() As TipoPremio
        Get
            Return eTipoPremio
        End Get
        Set(ByVal value As TipoPremio)
            eTipoPremio = value
        End Set
    End Property

    Private Sub btnNoCorrecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoCorrecto.Click
        bCorrecto = False
        Me.Close()
    End Sub

    Private Sub btnCorrecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrecto.Click
        ' frmPremios receives True for a bingo and False for a line.
        If eTipoPremio = TipoPremio.bingo Then
            Dim oPremios As frmPremios = New frmPremios(True)
            oPremios.ShowDialog()
            Me.Close()
        Else
            Dim oPremios As frmPremios = New frmPremios(False)
            oPremios.ShowDialog()
            Me.Close()
        End If
    End Sub
End Class
