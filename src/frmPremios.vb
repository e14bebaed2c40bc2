''' <summary>
''' Shows the prizes won when a line or bingo is called. The constructor taking only a flag shows a
''' single message with the whole prize. The other constructor takes three parallel lists (series,
''' carton number and prize type per winner), fills the table from them and enables the view-carton
''' button. The line prize is PORCENTAJE_PREMIO_LINEA percent of DINERO_JUGADO and the bingo prize
''' is what is left, each split among the winners of that type counted in aTipoPremio. A selected
''' row opens frmVerCarton, and for a line prize it passes the carton's first row whose numbers are
''' all in BOLAS_EN_VERDE.
''' </summary>
Public Class frmPremios
    Private aSeriesPremio As New ArrayList
    Private aCartonesPremio As New ArrayList
    Private aTipoPremio As New ArrayList
    Private bBingo As Boolean
    Private bGeneral As Boolean

    Public Sub New(ByVal Bingo As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bBingo = Bingo
        ' bGeneral makes both amount functions treat the winner count as one, so the label shows
        ' the undivided prize.
        bGeneral = True
        MostrarEtiquetaPremio()

        If bBingo Then
            btnCerrar.Text = "Finalizar partida"
        End If
    End Sub

    ''' <summary>
    ''' The three lists are read by the same index, so entry i of each must describe the same
    ''' winning carton.
    ''' </summary>
    Public Sub New(ByVal SeriesPremio As ArrayList, ByVal CartonesPremio As ArrayList, ByVal TipoPremioCarton As ArrayList, Optional ByVal bingo As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        aSeriesPremio = SeriesPremio
        aCartonesPremio = CartonesPremio
        aTipoPremio = TipoPremioCarton

        'si no vienen series de premio, dejarlo igual que en su origen.
        If aSeriesPremio IsNot Nothing Then
            lblPremio.Text = "¡Enhorabuena!, Los siguientes cartones tienen premio."
            RellenarTabla()
            btnVerCarton.Enabled = True
        End If

        bBingo = bingo
        If bBingo Then
            btnCerrar.Text = "Finalizar partida"
        End If
    End Sub

    ''' <summary>
    ''' Each row gets an empty item text and then sub-items in this order: row number, series name,
    ''' carton number, prize type and amount. btnVerCarton_Click reads the series name and carton
    ''' number back by these positions.
    ''' </summary>
    Private Sub RellenarTabla()
        If (JUGAR_DINERO = False) Then
            ' With a zero width the amount column stays in the list but is hidden.
            colDinero.Width = 0
        End If

        For i = 0 To aSeriesPremio.Count - 1
            lstPremios.Items.Add("")
            lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add(i + 1)
            lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add(Series.ObtenerNombreDeSerie(aSeriesPremio(i).ToString))
            lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add(aCartonesPremio(i).ToString)
            ' The amount for each row is recalculated here, so every bingo row shows the same
            ' share and every line row shows the same share.
            If aTipoPremio(i) = General.TipoPremioEnCarton.bingo Then
                lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add("Bingo")
                lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add(CantidadGanadaBingo() & "€")
            Else
                lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add("Línea")
                lstPremios.Items(lstPremios.Items.Count - 1).SubItems.Add(CantidadGanadaLinea() & "€")
            End If
        Next
    End Sub

    Private Sub MostrarEtiquetaPremio()
        lblPremioSinCarton.Visible = True
        If bBingo Then
            lblPremio.Text = "¡Enhorabuena!, Han cantado bingo."

            If (JUGAR_DINERO) Then
                lblPremioSinCarton.Text = "Al ganador del bingo le corresponden: " & CantidadGanadaBingo() & "€"
            Else
                lblPremioSinCarton.Text = "No se ha jugado con dinero."
            End If
        Else
            lblPremio.Text = "¡Enhorabuena!, Han cantado línea."

            If (JUGAR_DINERO) Then
                lblPremioSinCarton.Text = "Al ganador de la línea le corresponden: " & CantidadGanadaLinea() & "€"
            Else
                lblPremioSinCarton.Text = "No se ha jugado con dinero."
            End If
        End If
    End Sub

    ''' <summary>
    ''' For example, with DINERO_JUGADO 100 and PORCENTAJE_PREMIO_LINEA 30 the pool is 30.0, and two
    ''' line entries in aTipoPremio give 15 each.
    ''' </summary>
    Private Function CantidadGanadaLinea() As String
        Dim cResultado As String = ""
        Try
            Dim nnumGanadores As Integer

            For i = 0 To aTipoPremio.Count - 1
                If aTipoPremio(i) = General.TipoPremioEnCarton.linea Then
                    nnumGanadores = nnumGanadores + 1
                End If
            Next

            If DINERO_JUGADO = 0 Then
                cResultado = "0"
            End If

            ' Only the first constructor sets bGeneral. It treats the prize as going to a single
            ' winner, so the whole share is shown undivided.
            If bGeneral Then
                nnumGanadores = 1
            End If
            Dim dResultado As Decimal
            ' The pool is rounded to one decimal by FormatNumber and then converted back to
            ' Decimal.
            dResultado = FormatNumber((Sorteo.DINERO_JUGADO * Sorteo.PORCENTAJE_PREMIO_LINEA / 100), 1)
            If nnumGanadores > 0 Then
                dResultado = FormatNumber(dResultado / nnumGanadores, 2)
                cResultado = dResultado
            Else
                ' No line winners in the list gives "0" rather than a division by zero.
                cResultado = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " |CantidadGanadaLinea", MsgBoxStyle.Critical, "Error")
        End Try
        Return cResultado
    End Function

    ''' <summary>
    ''' The bingo pool is the money played minus the line pool rounded in the same way. With 100
    ''' played and 30 percent for the line, 70 is split among the bingo entries, so two bingo
    ''' winners get 35 each.
    ''' </summary>
    Private Function CantidadGanadaBingo() As String
        Dim cResultado As String = ""
        Try
            Dim nnumGanadores As Integer

            For i = 0 To aTipoPremio.Count - 1
                If aTipoPremio(i) = General.TipoPremioEnCarton.bingo Then
                    nnumGanadores = nnumGanadores + 1
                End If
            Next
            If DINERO_JUGADO = 0 Then
                cResultado = "0"
            End If
            If bGeneral Then
                nnumGanadores = 1
            End If

            Dim dResultado As Decimal
            dResultado = CDbl(Sorteo.DINERO_JUGADO) - FormatNumber((Sorteo.DINERO_JUGADO * Sorteo.PORCENTAJE_PREMIO_LINEA / 100), 1)

            If nnumGanadores > 0 Then
                dResultado = FormatNumber(dResultado / nnumGanadores, 2)
                Return dResultado
            Else
                Return "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " |CantidadGanadaBingo", MsgBoxStyle.Critical, "Error")
        End Try
        Return cResultado
    End Function

#Region "Componentes"

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnVerCarton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerCarton.Click
        ' The series is found again from the name shown in column 2, and the carton number text in
        ' column 3 is converted to Integer.
        Dim nIdCarton, nIdSerie As Integer
        Try
            If lstPremios.SelectedItems.Count = 0 Then
                MsgBox("por favor, seleccione el cartón que desea visualizar de la tabla.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If
            nIdSerie = Series.ObtenerIdSerie(lstPremios.SelectedItems(0).SubItems(2).Text)
            nIdCarton = lstPremios.SelectedItems(0).SubItems(3).Text

            Dim nLinea As Integer
            If bBingo Then
                nLinea = 0
            Else
                ' Rows are checked in the order 1, 2 and 3, and the first complete row is the one
                ' passed on.
                If ComprobarTodosNumerosEstanEnVerde(Sorteo.BOLAS_EN_VERDE, Series.NumerosLineaCarton(nIdSerie, nIdCarton, 1)) Then
                    nLinea = 1
                ElseIf ComprobarTodosNumerosEstanEnVerde(Sorteo.BOLAS_EN_VERDE, Series.NumerosLineaCarton(nIdSerie, nIdCarton, 2)) Then
                    nLinea = 2
                ElseIf ComprobarTodosNumerosEstanEnVerde(Sorteo.BOLAS_EN_VERDE, Series.NumerosLineaCarton(nIdSerie, nIdCarton, 3)) Then
                    nLinea = 3
                End If
            End If
            ' The dialog is modal, so this window waits until the carton view is closed.
            Dim frmVerCarton As New frmVerCarton(nIdSerie, nIdCarton, nLinea, False)

            frmVerCarton.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message & " |btnVerCarton_Click", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when every number in the row is either in the drawn set or zero. For example,
    ''' the row {5, 0, 12, 0, 40} with 5, 12 and 40 drawn counts 3 drawn plus 2 zeros, which equals
    ''' 5 entries. An empty row also returns True.
    ''' </summary>
    Friend Shared Function ComprobarTodosNumerosEstanEnVerde(ByVal aNumerosEnVerde As ArrayList, ByVal aNumerosLineaCarton As ArrayList) As Boolean
        Dim nCasillasCompletas As Integer
        Try
            For i = 0 To aNumerosLineaCarton.Count - 1
                ' ArrayList.Contains compares with Equals, so the drawn numbers must be stored as
                ' Integer for a match.
                If aNumerosEnVerde.Contains(CInt(aNumerosLineaCarton(i))) Then
                    nCasillasCompletas = nCasillasCompletas + 1
                End If
            Next
            'a los números que no hay que mostrar
            For i = 0 To aNumerosLineaCarton.Count - 1
                If (aNumerosLineaCarton(i) = 0) Then
                    nCasillasCompletas = nCasillasCompletas + 1
                End If
            Next
            If nCasillasCompletas = aNumerosLineaCarton.Count Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " |ComprobarTodosNumerosEstanEnVerde", MsgBoxStyle.Critical, "Error")
            ' After an error the row counts as incomplete.
            Return False
        End Try
    End Function

    Private Sub lstPremios_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPremios.DoubleClick
        ' This reuses the button's handler, so a double-click gets the same selection check and
        ' behaviour. PerformClick only raises Click when the button can be selected, so this does
        ' nothing while the button is disabled.
        btnVerCarton.PerformClick()
    End Sub

#End Region

End Class
