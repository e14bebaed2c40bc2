' Lets the user check the bingo cards of a saved series against the numbers drawn so far, which
' arrive as the list given to the constructor. Loading the form fills the series list and selects
' its first entry. That selection change fills the checklist of cards for the series. Either
' button then runs ComprobarCartonesSerie over the whole series or over only the ticked cards.
' That method reads each card's three lines from the numeros_cartones table and fills the line and
' bingo lists, which MostrarPanel then shows. Those two lists are shared state and are cleared at
' the start of each check.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Access

Public Class frmComprobacionManualCarton
#Region "Declaraciones"
    ''' <summary>
    ''' Numbers already drawn, as passed to the constructor; every line check reads them and this
    ''' form never changes them. Matching uses ArrayList.Contains with a boxed Integer, so entries
    ''' must be Integers to match.
    ''' </summary>
    Private aNombreNumerosenVerde As New ArrayList
    ''' <summary>
    ''' Card numbers, counted from 1, whose three lines are all complete; rebuilt on each check.
    ''' </summary>
    Private aCartonesPremiadosConBingo As New ArrayList
    ''' <summary>
    ''' Card numbers with at least one but fewer than three complete lines; a card appears once per
    ''' completed line, so a card with two complete lines is listed twice.
    ''' </summary>
    Private aCartonesPremiadosConLinea As New ArrayList
    Private nSeriePremiada As Integer
#End Region
#Region "Constructores"
    ''' <summary>
    ''' Keeps the caller's list itself, not a copy, so later changes the caller makes to it are seen
    ''' by subsequent checks.
    ''' </summary>
    Public Sub New(ByVal NombresEnVerde As ArrayList)
        Me.InitializeComponent()
        Me.aNombreNumerosenVerde = NombresEnVerde
    End Sub
#End Region
#Region "Controles formulario"
    ''' <summary>
    ''' Setting SelectedIndex to 0 inside CargarSeries raises SelectedIndexChanged, so the card
    ''' checklist is filled for the first series without a separate call.
    ''' </summary>
    Private Sub frmSeleccioneCartonesJuego_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarSeries()
    End Sub
#End Region
#Region "Propiedades"
    Private Property CARTONES_PREMIADOS_CON_BINGO() As ArrayList
        Get
            Return Me.aCartonesPremiadosConBingo
        End Get
        Set(ByVal v As ArrayList)
            Me.aCartonesPremiadosConBingo = v
        End Set
    End Property
    Private Property CARTONES_PREMIADOS_CON_LINEA() As ArrayList
        Get
            Return Me.aCartonesPremiadosConLinea
        End Get
        Set(ByVal v As ArrayList)
            Me.aCartonesPremiadosConLinea = v
        End Set
    End Property
    Private Property SERIE_PREMIADA() As String
        Get
            Return Me.nSeriePremiada
        End Get
        Set(ByVal v As String)
            Me.nSeriePremiada = v
        End Set
    End Property
#End Region
#Region "Sistema"
    Private Sub CargarSeries()
        Dim aNombreSeries As New ArrayList
        Dim i As Integer
        Try
            lbSeries.Items.Clear()
            aNombreSeries = Series.ObtenerNombresSeries

            For i = 0 To aNombreSeries.Count - 1
                lbSeries.Items.Add(aNombreSeries(i).ToString)
            Next i
            ' Only selects when there is an entry, since setting index 0 on an empty ListBox would
            ' throw.
            If lbSeries.Items.Count > 0 Then
                lbSeries.SelectedIndex = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarSeries", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    Private Sub CargarCartonesSerie(ByVal cNombreSerie As String)
        Dim nNumeroDeCartones As Integer
        Dim i As Integer
        Try
            clbCartones.Items.Clear()
            nNumeroDeCartones = Series.ObtenerNumeroDeCartonesSerie(cNombreSerie)
            ' Labels are numbered from 1 so that checklist index i stands for card i + 1, the
            ' mapping ComprobarCartonesSerie relies on when reading ticked items.
            For i = 0 To nNumeroDeCartones - 1
                clbCartones.Items.Add("Cartón Nº" & i + 1)
            Next
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Fills the line and bingo lists for the chosen cards of series id_serie and returns True if
    ''' either list is non-empty. With bTodaSerie it checks cards 1 up to the series' card count;
    ''' otherwise it checks only the ticked entries of clbCartones. Returns False when there are no
    ''' cards, or after an error is shown.
    ''' </summary>
    Private Function ComprobarCartonesSerie(ByVal id_serie As Integer, Optional ByVal bTodaSerie As Boolean = False) As Boolean
        Dim nCarton As Integer
        Dim aNumerosLineaCarton As New ArrayList
        Dim aNumerosLineaCartonTemp As New ArrayList
        Dim aCartonesSerie As New ArrayList
        Dim i As Integer
        Dim nLinea As Integer
        Dim nNumerosEnVerdeEnAlgunaLinea As Integer

        Try
            ' Cleared first so results of an earlier check never mix with this one; the panel
            ' text, by contrast, keeps accumulating.
            Me.CARTONES_PREMIADOS_CON_BINGO.Clear()
            Me.CARTONES_PREMIADOS_CON_LINEA.Clear()
            'Cargamos los cartones que deben comprobarse
            If bTodaSerie Then
                nCarton = Series.ObtenerNumeroDeCartonesSerie(id_serie)
                For i = 1 To nCarton
                    aCartonesSerie.Add(i)
                Next
            Else
                For i = 0 To Me.clbCartones.Items.Count - 1
                    If clbCartones.GetItemChecked(i) Then
                        aCartonesSerie.Add(i + 1)
                    End If
                Next
            End If
            If aCartonesSerie.Count = 0 Then Return False 'No hay cartones que comprobar.
            For i = 1 To aCartonesSerie.Count ' A cada cartón comprobamos sus líneas.
                nNumerosEnVerdeEnAlgunaLinea = 0
                For nLinea = 1 To 3 'Comprobamos entera cada línea del cartón.
                    ' aCartonesSerie is indexed from 0 while i runs from 1, hence i - 1.
                    aNumerosLineaCartonTemp = NumerosLineaCarton(id_serie, aCartonesSerie(i - 1), nLinea)
                    If ComprobarTodosNumerosEstanEnVerde(Me.aNombreNumerosenVerde, aNumerosLineaCartonTemp) Then  'Esta cantada una línea del cartón
                        Me.CARTONES_PREMIADOS_CON_LINEA.Add(aCartonesSerie(i - 1))
                        nNumerosEnVerdeEnAlgunaLinea += 1
                    End If
                Next
                ' Three complete lines make a bingo. The three entries just added to the line list
                ' for this card are its last three, so removing at Count - 1 three times takes off
                ' exactly those. For example, a line list of {2, 5, 5, 5} after card 5 becomes
                ' {2}, and the bingo list gets 5.
                If nNumerosEnVerdeEnAlgunaLinea = 3 Then
                    Me.CARTONES_PREMIADOS_CON_BINGO.Add(aCartonesSerie(i - 1))
                    Me.CARTONES_PREMIADOS_CON_LINEA.RemoveAt(Me.CARTONES_PREMIADOS_CON_LINEA.Count - 1)  'Borramos el registro de línea
                    Me.CARTONES_PREMIADOS_CON_LINEA.RemoveAt(Me.CARTONES_PREMIADOS_CON_LINEA.Count - 1)  'Borramos el registro de línea
                    Me.CARTONES_PREMIADOS_CON_LINEA.RemoveAt(Me.CARTONES_PREMIADOS_CON_LINEA.Count - 1)  'Borramos el registro de línea
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message & " |ComprobarLineaCartones", MsgBoxStyle.Critical, "Error")
            Return False
        End Try
        ' True only when some card won a line or a bingo; the callers read False as no prize.
        Return Me.CARTONES_PREMIADOS_CON_LINEA.Count > 0 OrElse Me.CARTONES_PREMIADOS_CON_BINGO.Count > 0
    End Function
    Private Function NumerosLineaCarton(ByVal id_serie As Integer, ByVal nCarton As Integer, ByVal nLinea As Integer) As ArrayList
        Dim cqry As String = ""
        Dim aNumerosEnCarton As New ArrayList
        Dim drResultado As OleDbDataReader = Nothing
        Dim i As Integer
        Try
            If nLinea = 1 Then
                cqry = "casilla1,casilla4,casilla7,casilla10,casilla13,casilla16,casilla19,casilla22,casilla25"
            ElseIf nLinea = 2 Then
                cqry = "casilla2,casilla5,casilla8,casilla11,casilla14,casilla17,casilla20,casilla23,casilla26"
            ElseIf nLinea = 3 Then
                cqry = "casilla3,casilla6,casilla9,casilla12,casilla15,casilla18,casilla21,casilla24,casilla27"
            End If
            drResultado = CONEXION.Ejecutar_SQL("select " & cqry & " from numeros_cartones where id_serie=" & id_serie & " and numero_carton=" & nCarton, CONEXION.Conexion, True)
            'Cargamos los números del carton /linea
            Do While drResultado.Read
                ' Each matching row adds its nine values in the order of the select list, so the
                ' result keeps the left-to-right order along the line.
                For i = 0 To 8
                    aNumerosEnCarton.Add(drResultado(i))
                Next
            Loop
            drResultado.Close()
            Return aNumerosEnCarton
        Catch ex As Exception
            MsgBox(ex.Message & " |NumeroLineaCarton", MsgBoxStyle.Critical, "Error")
        End Try
        Return aNumerosEnCarton
    End Function
    ''' <summary>
    ''' True when every value on the line is either a drawn number or 0; a 0 cell has no number and
    ''' counts as already complete.
    ''' </summary>
    Private Function ComprobarTodosNumerosEstanEnVerde(ByVal aNumerosEnVerde As ArrayList, ByVal aNumerosLineaCarton As ArrayList) As Boolean
        Dim i As Integer
        Dim nCasillasCompletas As Integer
        Try
            For i = 0 To aNumerosLineaCarton.Count - 1
                'Debe comprobar si es un numero o una estrella
                If aNumerosEnVerde.Contains(CInt(aNumerosLineaCarton(i))) Or aNumerosLineaCarton(i) = 0 Then
                    nCasillasCompletas = nCasillasCompletas + 1
                End If
            Next
            ' A line is complete only when every one of its cells was counted, so a single undrawn
            ' number makes it False.
            If nCasillasCompletas = aNumerosLineaCarton.Count Then Return True
            Return False
        Catch ex As Exception
            MsgBox(ex.Message & " |ComprobarTodosNumerosEstanEnVerde", MsgBoxStyle.Critical, "Error")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Shows the results panel and writes a heading plus one "Cartón Nº" row per entry. It reads
    ''' the series name from lbSeries.SelectedItem, so it is called only after a button handler has
    ''' confirmed a selection.
    ''' </summary>
    Private Sub MostrarPanel()
        Me.pPanel.Visible = True
        Dim i As Integer
        If Me.CARTONES_PREMIADOS_CON_BINGO.Count > 0 Then
            ' Text is appended, not replaced, so earlier results stay above the new ones. Bingo
            ' results go to txtBingo and line results to txtLineas.
            Me.txtBingo.Text &= "Los siguientes cartones de la serie " & lbSeries.SelectedItem.ToString & " están premiados con Bingo en el actual sorteo:" & ControlChars.NewLine & ControlChars.NewLine
            For i = 0 To Me.CARTONES_PREMIADOS_CON_BINGO.Count - 1
                Me.txtBingo.Text &= "Cartón Nº" & Me.CARTONES_PREMIADOS_CON_BINGO.Item(i) & ControlChars.NewLine
            Next
        End If

        If Me.CARTONES_PREMIADOS_CON_LINEA.Count > 0 Then
            Me.txtLineas.Text &= "Los siguientes cartones de la serie " & lbSeries.SelectedItem.ToString & " están premiados con líneas en el actual sorteo:" & ControlChars.NewLine & ControlChars.NewLine
            For i = 0 To Me.CARTONES_PREMIADOS_CON_LINEA.Count - 1
                Me.txtLineas.Text &= "Cartón Nº" & Me.CARTONES_PREMIADOS_CON_LINEA.Item(i) & ControlChars.NewLine
            Next
        End If
        Return
    End Sub
#End Region
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Checks every card of the selected series, turning the displayed name into its id. The guards
    ''' ensure ComprobarCartonesSerie and MostrarPanel run only with a selected series.
    ''' </summary>
    Private Sub btnComprobarEnSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprobarEnSerie.Click
        If lbSeries.Items.Count = 0 Then
            MsgBox("No hay ninguna serie donde comprobar si los cartones tienen premio.", MsgBoxStyle.Information, "Atención")
        ElseIf lbSeries.SelectedItems.Count = 0 Then
            MsgBox("Por favor, seleccione la serie que desea comprobar si alguno de sus cartones tiene premio.", MsgBoxStyle.Information, "Atención")
        Else
            If ComprobarCartonesSerie(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), True) Then
                MostrarPanel()
            Else
                MsgBox("No hay ningún premio en ninguno de los cartones.", MsgBoxStyle.Information, "Atención")
            End If
        End If
        Return
    End Sub
    ''' <summary>
    ''' Same flow restricted to the ticked cards. The extra guards reject an empty or unticked
    ''' checklist, which would otherwise make the check return False and be reported as no prize.
    ''' </summary>
    Private Sub btnComprobarCarton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprobarCarton.Click
        If lbSeries.Items.Count = 0 Then
            MsgBox("No hay ninguna serie donde comprobar si los cartones tienen premio.", MsgBoxStyle.Information, "Atención")
        ElseIf lbSeries.SelectedItems.Count = 0 Then
            MsgBox("Por favor, seleccione la serie que desea comprobar si alguno de sus cartones tiene premio.", MsgBoxStyle.Information, "Atención")
        ElseIf clbCartones.Items.Count = 0 Then
            MsgBox("No hay ningún cartón el aserie seleccionada para poder comprobar.", MsgBoxStyle.Information, "Atención")
        ElseIf clbCartones.CheckedItems.Count = 0 Then
            MsgBox("Seleccione los catones que desea comprobar de la serie elegida.", MsgBoxStyle.Information, "Atención")
        Else
            If ComprobarCartonesSerie(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), False) Then
                MostrarPanel()
            Else
                MsgBox("No hay ningún premio en ninguno de los cartones.", MsgBoxStyle.Information, "Atención")
            End If
        End If
        Return
    End Sub
    Private Sub btnCerrarPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrarPanel.Click
        ' Only hides the panel; its text boxes keep their content, so the next check adds below
        ' it.
        Me.pPanel.Visible = False
        Return
    End Sub
    ''' <summary>
    ''' Rebuilds the card checklist for the newly selected series, which drops any ticks made
    ''' before.
    ''' </summary>
    Private Sub lbSeries_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSeries.SelectedIndexChanged
        CargarCartonesSerie(lbSeries.SelectedItem.ToString)
    End Sub
End Class
