' Lets the user view and edit the stored cartons of a series, six per page, each carton shown as
' 27 text boxes that map in order to the columns casilla1 to casilla27 of numeros_cartones.
' Loading runs from the series combo through RellenarCasillasDeSerie, which reads the page's rows
' and fills the boxes. Edits go through the cell TextChanged handler, which validates the number
' and then has GuardarCambiosSerie rewrite all six cartons of the page. The shared PAGINA and
' ID_SERIE pick the page and series. The RELLENAR_DATOS_CARTON flag must be raised around any fill
' done by code, so that TextChanged does not save half-filled pages. Printing copies the on-screen
' cells into an Excel template and prints it.
Imports Access.Access
Partial Public Class frmCartones
    Inherits System.Windows.Forms.Form

#Region "Funciones de carga"


    ''' <summary>
    ''' Load fills the combo and the first series before the form is visible. CARGA_FORMULARIO is
    ''' still False here, so the cell Click, KeyPress and LostFocus handlers ignore anything this
    ''' raises.
    ''' </summary>
    Private Sub frmCartones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CargarPantalla()

    End Sub

    ''' <summary>
    ''' Raising CARGA_FORMULARIO only once the form is shown turns on the Click, KeyPress and
    ''' LostFocus handlers. TextChanged does not look at it and relies on RELLENAR_DATOS_CARTON
    ''' instead.
    ''' </summary>
    Private Sub frmCartones_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        CARGA_FORMULARIO = True
    End Sub

    Private Property CARGA_FORMULARIO() As Boolean
        Get
            Return Me.bCargaFormulario
        End Get
        Set(ByVal Value As Boolean)
            Me.bCargaFormulario = Value
        End Set
    End Property

    ''' <summary>
    ''' While this is True, TextRecuadroCambiado returns at once and GuardarCambiosSerie does
    ''' nothing, so text written by code is neither validated nor saved.
    ''' </summary>
    Private Property RELLENAR_DATOS_CARTON() As Boolean
        Get
            Return Me.bRellenarDatosCarton
        End Get
        Set(ByVal Value As Boolean)
            Me.bRellenarDatosCarton = Value
        End Set
    End Property

    ''' <summary>
    ''' Resets to page 1, reloads the combo and blanks all cells under the fill guard. With the
    ''' default argument it then reloads the selected series, and it lowers the guard at the end.
    ''' Every call shown here uses the default True.
    ''' </summary>
    Private Sub CargarPantalla(Optional ByVal bCargarPrimeraSerie As Boolean = True)
        PAGINA = 1
        RELLENAR_DATOS_CARTON = True
        ' Filling the combo sets SelectedIndex, which can raise cbseries_SelectedIndexChanged and
        ' load the first series by itself. The explicit load below then repeats it for the same
        ' series.
        Call RellenarComboSeries()

        'Ponemos todos los recuadros en blanco
        Call PonerRecuadrosEnBlanco()

        PAGINA = 1

        If bCargarPrimeraSerie = True Then
            ' Both checks are needed: an empty combo, or one with no selection, has no
            ' SelectedItem, and calling ToString on it would throw.
            If Me.cbseries.Items.Count > 0 AndAlso Me.cbseries.SelectedIndex > -1 Then
                ID_SERIE = Series.ObtenerIdSerie(Me.cbseries.SelectedItem.ToString)
                Call RellenarCasillasDeSerie(ID_SERIE, 1)
            End If
        End If

        ' Lowered only after the whole load, so neither the fill nor the combo events it raised
        ' write anything back.
        RELLENAR_DATOS_CARTON = False
    End Sub


    ''' <summary>
    ''' Replaces the combo items with the names from Series.ObtenerNombresSeries, selects the first
    ''' and sets the shared ID_SERIE to its id. If the call returns Nothing, the old items are left
    ''' as they are. Any exception is shown in a message box and swallowed.
    ''' </summary>
    Private Sub RellenarComboSeries()
        'Pasaremos todas las series en el combo
        Dim iConta As Integer
        Dim arrSeries As New ArrayList

        Try
            arrSeries = Series.ObtenerNombresSeries()

            If arrSeries Is Nothing Then
                Exit Sub
            Else
                Me.cbseries.Items.Clear()

                For iConta = 0 To arrSeries.Count - 1
                    Me.cbseries.Items.Add(arrSeries(iConta))
                Next

                If Me.cbseries.Items.Count > 0 Then
                    Me.cbseries.SelectedIndex = 0
                    ID_SERIE = Series.ObtenerIdSerie(Me.cbseries.SelectedItem.ToString)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message & " |RellenarComboSeries", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub


    ''' <summary>
    ''' Empties every TextBox directly inside the six carton panels and gives it the blank-cell
    ''' colour. Clearing Text raises TextChanged, so callers raise RELLENAR_DATOS_CARTON first.
    ''' Otherwise each cleared cell would save the page while it is half blank.
    ''' </summary>
    Private Sub PonerRecuadrosEnBlanco()
        Dim arrCartones As New ArrayList
        Dim pPanel As Panel
        Dim iConta, iContaControlPanel As Integer

        ' obtenemos todos los Carton-panels
        arrCartones.Add(Me.pCarton1)
        arrCartones.Add(Me.pCarton2)
        arrCartones.Add(Me.pCarton3)
        arrCartones.Add(Me.pCarton4)
        arrCartones.Add(Me.pCarton5)
        arrCartones.Add(Me.pCarton6)

        For iConta = 0 To arrCartones.Count - 1
            pPanel = CType(arrCartones(iConta), Panel)
            For iContaControlPanel = 0 To pPanel.Controls.Count - 1
                If TypeOf (pPanel.Controls(iContaControlPanel)) Is TextBox Then
                    pPanel.Controls(iContaControlPanel).Text = ""
                    pPanel.Controls(iContaControlPanel).BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables only the TextBox controls that are direct children of pPanelCartones.
    ''' Controls inside nested panels are not visited.
    ''' </summary>
    Private Sub HabilitarRecuadros(ByVal bHabilitar As Boolean)
        Dim iConta As Integer

        For iConta = 0 To pPanelCartones.Controls.Count - 1
            If TypeOf (pPanelCartones.Controls(iConta)) Is TextBox Then
                If bHabilitar = True Then
                    pPanelCartones.Controls(iConta).Enabled = True
                Else
                    pPanelCartones.Controls(iConta).Enabled = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rewrites the six cartons of the current page from the screen, with one UPDATE per carton on
    ''' numeros_cartones, keyed by numero_carton and ID_SERIE. It returns at once while the fill
    ''' guard is up. Errors are reported and swallowed, and cartons already updated stay updated.
    ''' </summary>
    Private Sub GuardarCambiosSerie()
        Dim sQuery As String = ""
        Dim sInterValoresInsert As String = ""
        Dim arrCartones As New ArrayList
        Dim iNumeroCarton, iConta, iContaControlPanel, iNumeroCartonIncial, iNumeroCartonFinal As Integer
        Dim txtCasilla As TextBox

        Try
            If RELLENAR_DATOS_CARTON = True Then
                Exit Sub
            End If

            'Hacerlo pagina por pagina (es decir si estamos en la página 2 para atras toda la información es correcta)
            'Obtener los cartónes de la página actual
            iNumeroCartonIncial = PAGINA + (5 * (PAGINA - 1))
            iNumeroCartonFinal = iNumeroCartonIncial + 5

            iConta = 1
            ' iConta runs alongside iNumeroCarton and picks panel 1 to 6, so panel n holds carton
            ' iNumeroCartonIncial + n − 1.
            For iNumeroCarton = iNumeroCartonIncial To iNumeroCartonFinal
                arrCartones = ControlesCarton(iConta)
                sInterValoresInsert = ""

                For iContaControlPanel = 1 To arrCartones.Count
                    txtCasilla = CType(arrCartones(iContaControlPanel - 1), TextBox)

                    Try
                        ' An empty cell is stored as 0, which RellenarCasillasDeSerie reads back
                        ' as an unnumbered cell.
                        If txtCasilla.Text = "" Then
                            sInterValoresInsert = sInterValoresInsert & "casilla" & CStr(iContaControlPanel) & "=0"
                            GoTo TerminarInsertCasilla
                        Else
                            sInterValoresInsert = sInterValoresInsert & "casilla" & CStr(iContaControlPanel) & "=" & CStr(CInt(txtCasilla.Text))
                        End If
                    Catch ex3 As Exception
                        ' Text that CInt cannot convert is also stored as 0, so one bad cell does
                        ' not stop the page being saved.
                        sInterValoresInsert = sInterValoresInsert & "casilla" & CStr(iContaControlPanel) & "=0"
                    End Try

' Both the empty-cell jump and the normal path land here, so commas go between the 27 assignments
' and not after the last, e.g. "casilla1=5,casilla2=0,…,casilla27=88".
TerminarInsertCasilla:

                    If iContaControlPanel < arrCartones.Count Then
                        sInterValoresInsert = sInterValoresInsert & ","
                    End If
                Next

                sQuery = "update numeros_cartones set " & sInterValoresInsert & " where numero_carton=" & CStr(iNumeroCarton) & " and id_serie=" & CStr(ID_SERIE)
                CONEXION.Ejecutar_SQL(sQuery, CONEXION.Conexion, True)

                iConta = iConta + 1
            Next

        Catch ex As Exception
            MsgBox(ex.Message & " |GuardarCambiosSerie", MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the current page of a series into the six carton panels and sets the six carton
    ''' labels. The carton range comes from the shared PAGINA rather than from nPagina, so callers
    ''' set PAGINA first. Errors are shown and swallowed.
    ''' </summary>
    Private Sub RellenarCasillasDeSerie(ByVal id_serie As Integer, ByVal nPagina As Integer)
        Dim arrCartones As New ArrayList
        Dim readLectura As OleDb.OleDbDataReader = Nothing
        Dim iConta, iContaControlPanel, iNumeroCartonIncial, iNumeroCartonFinal, iNumeroUltimoCarton As Integer
        Dim sTextoCarton As String
        Dim txtCasilla As TextBox

        Try

            ' Raised so that writing the values into the boxes does not trigger validation or
            ' saves. This method never lowers it; the caller, the next key typed into a cell or a
            ' toolbar edit of a cell does.
            RELLENAR_DATOS_CARTON = True

            sTextoCarton = "Cartón Nº: "

            'Hacerlo pagina por pagina (es decir si estamos en la página 2 para atras toda la información es correcta)
            'Obtener los cartónes de la página actual
            iNumeroCartonIncial = PAGINA + (5 * (PAGINA - 1))
            iNumeroCartonFinal = iNumeroCartonIncial + 5

            iNumeroUltimoCarton = Series.UltimoCartonDeSerie(id_serie)

            ' Caps the end at the series' last carton. With 14 cartons, page 3 asks for 13 to 18
            ' and the inclusive query reads only 13 and 14.
            If iNumeroCartonFinal > iNumeroUltimoCarton Then
                iNumeroCartonFinal = iNumeroUltimoCarton
            End If

            iConta = 1
            readLectura = CONEXION.Ejecutar_SQL("select " & NombresCamposCasillas() & " from numeros_cartones where id_serie=" & id_serie & " and numero_carton>=" & CStr(iNumeroCartonIncial) & " and numero_carton<=" & CStr(iNumeroCartonFinal), CONEXION.Conexion, True)
            ' Rows go to panels 1, 2, … in the order the reader returns them. Panels with no row
            ' keep what they held, which is blank when the caller cleared them first.
            While readLectura.Read

                arrCartones = ControlesCarton(iConta)

                For iContaControlPanel = 1 To 27
                    txtCasilla = CType(arrCartones(iContaControlPanel - 1), TextBox)

                    ' A stored 0 marks an unnumbered cell: it is shown empty in the blank-cell
                    ' colour, and any other value is shown in white. Reader column i − 1 is
                    ' casilla i, which matches ControlesCarton because both lists are built from 1
                    ' to 27.
                    If readLectura(iContaControlPanel - 1).ToString = "0" Then
                        txtCasilla.Text = ""
                        txtCasilla.BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
                    Else
                        txtCasilla.Text = readLectura(iContaControlPanel - 1).ToString
                        txtCasilla.BackColor = Color.White
                    End If
                Next

                iConta = iConta + 1
            End While

            'Ponemos las etiquetas con el cartón correspondiente
            Me.lblCarton1.Text = sTextoCarton & CStr(iNumeroCartonIncial)
            Me.lblCarton2.Text = sTextoCarton & CStr(iNumeroCartonIncial + 1)
            Me.lblCarton3.Text = sTextoCarton & CStr(iNumeroCartonIncial + 2)
            Me.lblCarton4.Text = sTextoCarton & CStr(iNumeroCartonIncial + 3)
            Me.lblCarton5.Text = sTextoCarton & CStr(iNumeroCartonIncial + 4)
            Me.lblCarton6.Text = sTextoCarton & CStr(iNumeroCartonIncial + 5)

        Catch ex As Exception
            MsgBox(ex.Message & " |RellenarCasillasDeSerie", MsgBoxStyle.Critical, "Error")
        End Try

        ' Placed after the Try so the reader is closed on both the normal path and the error path.
        ' It stays Nothing if Ejecutar_SQL threw.
        If Not readLectura Is Nothing Then readLectura.Close()

    End Sub

#End Region

#Region "Funciones de Impresión"

    ''' <summary>
    ''' Copies one on-screen carton into the worksheet. Each of its 27 cells goes to the sheet
    ''' address at the same index in CasillasTextoHojaExcel, and the carton's name is written
    ''' afterwards. Errors are shown and swallowed, so the remaining cartons still get written.
    ''' </summary>
    Private Sub EscribirNumerosCartonImprimir(ByVal nCarton As Integer, ByVal oHoja As Microsoft.Office.Interop.Excel.Worksheet)
        Dim arrControlesCarton As New ArrayList
        Dim arrCasillasTextoCarton As New ArrayList
        Dim txtCasilla As TextBox
        Dim i, x, y, posicion As Integer

        Try
            arrControlesCarton = ControlesCarton(nCarton)
            arrCasillasTextoCarton = CasillasTextoHojaExcel(nCarton)

            For i = 0 To arrControlesCarton.Count - 1
                txtCasilla = CType(arrControlesCarton(i), TextBox)

                'Obtenemos la posición dentro del documento Excel
                posicion = arrCasillasTextoCarton(i).ToString.IndexOf("C")
                x = CInt(arrCasillasTextoCarton(i).ToString.Substring(1, posicion - 1))
                y = CInt(arrCasillasTextoCarton(i).ToString.Substring(posicion + 1))

                If txtCasilla.Text = "" Then
                    ' An empty cell prints as "X", so unnumbered squares are marked on paper.
                    oHoja.Cells(x, y) = "X"
                Else
                    oHoja.Cells(x, y) = txtCasilla.Text
                End If
            Next

            EscribirNombreCarton(nCarton, oHoja)

        Catch ex As Exception
            MsgBox(ex.Message & " |EscribirNumerosCartonImprimir", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Writes "&lt;series&gt;   Cartón: &lt;number&gt;" into the name cell of carton 1 to 6. These
    ''' are rows 11, 24 and 37 in columns 2 and 12, the same cells CasillasTextoHojaExcel places
    ''' each grid under. Substring(11) drops the "Cartón Nº: " prefix from the label. Any other
    ''' nCarton writes nothing.
    ''' </summary>
    Private Sub EscribirNombreCarton(ByVal nCarton As Integer, ByVal oHoja As Microsoft.Office.Interop.Excel.Worksheet)
        'Según el nº de cartón el nombre irá en una posición
        If nCarton = 1 Then
            oHoja.Cells(11, 2) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton1.Text.Substring(11)
        ElseIf nCarton = 2 Then
            oHoja.Cells(11, 12) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton2.Text.Substring(11)
        ElseIf nCarton = 3 Then
            oHoja.Cells(24, 2) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton3.Text.Substring(11)
        ElseIf nCarton = 4 Then
            oHoja.Cells(24, 12) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton4.Text.Substring(11)
        ElseIf nCarton = 5 Then
            oHoja.Cells(37, 2) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton5.Text.Substring(11)
        ElseIf nCarton = 6 Then
            oHoja.Cells(37, 12) = cbseries.SelectedItem.ToString & "   Cartón: " & lblCarton6.Text.Substring(11)
        End If
    End Sub

#End Region

#Region "Funciones del cartón"

    ''' <summary>
    ''' Marks a clicked cell yellow. ObtenerCasillaSeleccionda finds the target of the toolbar
    ''' number and blank buttons by that colour. Clicks are ignored until the form has been shown.
    ''' </summary>
    Private Sub SeleccionRecuadro(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txtC1N01.Click, txtC1N27.Click, txtC1N24.Click, txtC1N21.Click, txtC1N18.Click, txtC1N15.Click, txtC1N12.Click, txtC1N09.Click, txtC1N06.Click, txtC1N03.Click, txtC1N26.Click, txtC1N23.Click, txtC1N20.Click, txtC1N17.Click, txtC1N14.Click, txtC1N11.Click, txtC1N08.Click, txtC1N05.Click, txtC1N02.Click, txtC1N25.Click, txtC1N22.Click, txtC1N19.Click, txtC1N16.Click, txtC1N13.Click, txtC1N10.Click, txtC1N07.Click, txtC1N04.Click, _
            txtC2N27.Click, txtC2N24.Click, txtC2N21.Click, txtC2N18.Click, txtC2N15.Click, txtC2N12.Click, txtC2N09.Click, txtC2N06.Click, txtC2N03.Click, txtC2N26.Click, txtC2N23.Click, txtC2N20.Click, txtC2N17.Click, txtC2N14.Click, txtC2N11.Click, txtC2N08.Click, txtC2N05.Click, txtC2N25.Click, txtC2N22.Click, txtC2N19.Click, txtC2N16.Click, txtC2N13.Click, txtC2N10.Click, txtC2N07.Click, txtC2N04.Click, txtC2N01.Click, _
            txtC3N27.Click, txtC3N24.Click, txtC3N21.Click, txtC3N18.Click, txtC3N15.Click, txtC3N12.Click, txtC3N09.Click, txtC3N06.Click, txtC3N03.Click, txtC3N26.Click, txtC3N23.Click, txtC3N20.Click, txtC3N17.Click, txtC3N14.Click, txtC3N11.Click, txtC3N08.Click, txtC3N05.Click, txtC3N02.Click, txtC3N25.Click, txtC3N22.Click, txtC3N19.Click, txtC3N16.Click, txtC3N13.Click, txtC3N10.Click, txtC3N07.Click, txtC3N04.Click, txtC3N01.Click, _
            txtC4N27.Click, txtC4N24.Click, txtC4N21.Click, txtC4N18.Click, txtC4N15.Click, txtC4N12.Click, txtC4N09.Click, txtC4N06.Click, txtC4N03.Click, txtC4N26.Click, txtC4N23.Click, txtC4N20.Click, txtC4N17.Click, txtC4N14.Click, txtC4N11.Click, txtC4N08.Click, txtC4N05.Click, txtC4N02.Click, txtC4N25.Click, txtC4N22.Click, txtC4N19.Click, txtC4N16.Click, txtC4N13.Click, txtC4N10.Click, txtC4N07.Click, txtC4N04.Click, txtC4N01.Click, _
            txtC5N27.Click, txtC5N24.Click, txtC5N21.Click, txtC5N18.Click, txtC5N15.Click, txtC5N12.Click, txtC5N09.Click, txtC5N06.Click, txtC5N03.Click, txtC5N26.Click, txtC5N23.Click, txtC5N20.Click, txtC5N17.Click, txtC5N14.Click, txtC5N11.Click, txtC5N08.Click, txtC5N05.Click, txtC5N02.Click, txtC5N25.Click, txtC5N22.Click, txtC5N19.Click, txtC5N16.Click, txtC5N13.Click, txtC5N10.Click, txtC5N07.Click, txtC5N04.Click, txtC5N01.Click, _
            txtC6N27.Click, txtC6N24.Click, txtC6N21.Click, txtC6N18.Click, txtC6N15.Click, txtC6N12.Click, txtC6N09.Click, txtC6N06.Click, txtC6N03.Click, txtC6N26.Click, txtC6N23.Click, txtC6N20.Click, txtC6N17.Click, txtC6N14.Click, txtC6N11.Click, txtC6N08.Click, txtC6N05.Click, txtC6N02.Click, txtC6N25.Click, txtC6N22.Click, txtC6N19.Click, txtC6N16.Click, txtC6N13.Click, txtC6N10.Click, txtC6N07.Click, txtC6N04.Click, txtC6N01.Click

        If CARGA_FORMULARIO = False Then
            Exit Sub
        End If

        Dim txtRecuadro As TextBox = CType(sender, TextBox)
        txtRecuadro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Filters keys: when SoloNumeros returns 0, Handled is set and that character never reaches
    ''' the box. Any key press first lowers the fill guard, even one that is then dropped.
    ''' </summary>
    Private Sub NumeroIntroducido(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
            txtC1N01.KeyPress, txtC1N27.KeyPress, txtC1N24.KeyPress, txtC1N21.KeyPress, txtC1N18.KeyPress, txtC1N15.KeyPress, txtC1N12.KeyPress, txtC1N09.KeyPress, txtC1N06.KeyPress, txtC1N03.KeyPress, txtC1N26.KeyPress, txtC1N23.KeyPress, txtC1N20.KeyPress, txtC1N17.KeyPress, txtC1N14.KeyPress, txtC1N11.KeyPress, txtC1N08.KeyPress, txtC1N05.KeyPress, txtC1N02.KeyPress, txtC1N25.KeyPress, txtC1N22.KeyPress, txtC1N19.KeyPress, txtC1N16.KeyPress, txtC1N13.KeyPress, txtC1N10.KeyPress, txtC1N07.KeyPress, txtC1N04.KeyPress, _
            txtC2N27.KeyPress, txtC2N24.KeyPress, txtC2N21.KeyPress, txtC2N18.KeyPress, txtC2N15.KeyPress, txtC2N12.KeyPress, txtC2N09.KeyPress, txtC2N06.KeyPress, txtC2N03.KeyPress, txtC2N26.KeyPress, txtC2N23.KeyPress, txtC2N20.KeyPress, txtC2N17.KeyPress, txtC2N14.KeyPress, txtC2N11.KeyPress, txtC2N08.KeyPress, txtC2N05.KeyPress, txtC2N25.KeyPress, txtC2N22.KeyPress, txtC2N19.KeyPress, txtC2N16.KeyPress, txtC2N13.KeyPress, txtC2N10.KeyPress, txtC2N07.KeyPress, txtC2N04.KeyPress, txtC2N01.KeyPress, _
            txtC3N27.KeyPress, txtC3N24.KeyPress, txtC3N21.KeyPress, txtC3N18.KeyPress, txtC3N15.KeyPress, txtC3N12.KeyPress, txtC3N09.KeyPress, txtC3N06.KeyPress, txtC3N03.KeyPress, txtC3N26.KeyPress, txtC3N23.KeyPress, txtC3N20.KeyPress, txtC3N17.KeyPress, txtC3N14.KeyPress, txtC3N11.KeyPress, txtC3N08.KeyPress, txtC3N05.KeyPress, txtC3N02.KeyPress, txtC3N25.KeyPress, txtC3N22.KeyPress, txtC3N19.KeyPress, txtC3N16.KeyPress, txtC3N13.KeyPress, txtC3N10.KeyPress, txtC3N07.KeyPress, txtC3N04.KeyPress, txtC3N01.KeyPress, _
            txtC4N27.KeyPress, txtC4N24.KeyPress, txtC4N21.KeyPress, txtC4N18.KeyPress, txtC4N15.KeyPress, txtC4N12.KeyPress, txtC4N09.KeyPress, txtC4N06.KeyPress, txtC4N03.KeyPress, txtC4N26.KeyPress, txtC4N23.KeyPress, txtC4N20.KeyPress, txtC4N17.KeyPress, txtC4N14.KeyPress, txtC4N11.KeyPress, txtC4N08.KeyPress, txtC4N05.KeyPress, txtC4N02.KeyPress, txtC4N25.KeyPress, txtC4N22.KeyPress, txtC4N19.KeyPress, txtC4N16.KeyPress, txtC4N13.KeyPress, txtC4N10.KeyPress, txtC4N07.KeyPress, txtC4N04.KeyPress, txtC4N01.KeyPress, _
            txtC5N27.KeyPress, txtC5N24.KeyPress, txtC5N21.KeyPress, txtC5N18.KeyPress, txtC5N15.KeyPress, txtC5N12.KeyPress, txtC5N09.KeyPress, txtC5N06.KeyPress, txtC5N03.KeyPress, txtC5N26.KeyPress, txtC5N23.KeyPress, txtC5N20.KeyPress, txtC5N17.KeyPress, txtC5N14.KeyPress, txtC5N11.KeyPress, txtC5N08.KeyPress, txtC5N05.KeyPress, txtC5N02.KeyPress, txtC5N25.KeyPress, txtC5N22.KeyPress, txtC5N19.KeyPress, txtC5N16.KeyPress, txtC5N13.KeyPress, txtC5N10.KeyPress, txtC5N07.KeyPress, txtC5N04.KeyPress, txtC5N01.KeyPress, _
            txtC6N27.KeyPress, txtC6N24.KeyPress, txtC6N21.KeyPress, txtC6N18.KeyPress, txtC6N15.KeyPress, txtC6N12.KeyPress, txtC6N09.KeyPress, txtC6N06.KeyPress, txtC6N03.KeyPress, txtC6N26.KeyPress, txtC6N23.KeyPress, txtC6N20.KeyPress, txtC6N17.KeyPress, txtC6N14.KeyPress, txtC6N11.KeyPress, txtC6N08.KeyPress, txtC6N05.KeyPress, txtC6N02.KeyPress, txtC6N25.KeyPress, txtC6N22.KeyPress, txtC6N19.KeyPress, txtC6N16.KeyPress, txtC6N13.KeyPress, txtC6N10.KeyPress, txtC6N07.KeyPress, txtC6N04.KeyPress, txtC6N01.KeyPress

        If CARGA_FORMULARIO = False Then
            Exit Sub
        End If

        ' Typing into a cell lowers the fill guard, so the TextChanged that follows the key is
        ' validated and saved. After a series is picked in the combo, the guard stays raised until
        ' this point or a toolbar edit of a cell.
        RELLENAR_DATOS_CARTON = False

        Dim key As Short
        key = CShort(Asc(e.KeyChar))

        key = SoloNumeros(key)

        If key = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' When a cell loses focus it drops the yellow selection colour and goes back to the colouring
    ''' RellenarCasillasDeSerie uses: the blank colour if empty, white if it holds a number.
    ''' </summary>
    Private Sub CuadroTextopierdeFoco(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txtC1N01.LostFocus, txtC1N27.LostFocus, txtC1N24.LostFocus, txtC1N21.LostFocus, txtC1N18.LostFocus, txtC1N15.LostFocus, txtC1N12.LostFocus, txtC1N09.LostFocus, txtC1N06.LostFocus, txtC1N03.LostFocus, txtC1N26.LostFocus, txtC1N23.LostFocus, txtC1N20.LostFocus, txtC1N17.LostFocus, txtC1N14.LostFocus, txtC1N11.LostFocus, txtC1N08.LostFocus, txtC1N05.LostFocus, txtC1N02.LostFocus, txtC1N25.LostFocus, txtC1N22.LostFocus, txtC1N19.LostFocus, txtC1N16.LostFocus, txtC1N13.LostFocus, txtC1N10.LostFocus, txtC1N07.LostFocus, txtC1N04.LostFocus, _
            txtC2N27.LostFocus, txtC2N24.LostFocus, txtC2N21.LostFocus, txtC2N18.LostFocus, txtC2N15.LostFocus, txtC2N12.LostFocus, txtC2N09.LostFocus, txtC2N06.LostFocus, txtC2N03.LostFocus, txtC2N26.LostFocus, txtC2N23.LostFocus, txtC2N20.LostFocus, txtC2N17.LostFocus, txtC2N14.LostFocus, txtC2N11.LostFocus, txtC2N08.LostFocus, txtC2N05.LostFocus, txtC2N25.LostFocus, txtC2N22.LostFocus, txtC2N19.LostFocus, txtC2N16.LostFocus, txtC2N13.LostFocus, txtC2N10.LostFocus, txtC2N07.LostFocus, txtC2N04.LostFocus, txtC2N01.LostFocus, _
            txtC3N27.LostFocus, txtC3N24.LostFocus, txtC3N21.LostFocus, txtC3N18.LostFocus, txtC3N15.LostFocus, txtC3N12.LostFocus, txtC3N09.LostFocus, txtC3N06.LostFocus, txtC3N03.LostFocus, txtC3N26.LostFocus, txtC3N23.LostFocus, txtC3N20.LostFocus, txtC3N17.LostFocus, txtC3N14.LostFocus, txtC3N11.LostFocus, txtC3N08.LostFocus, txtC3N05.LostFocus, txtC3N02.LostFocus, txtC3N25.LostFocus, txtC3N22.LostFocus, txtC3N19.LostFocus, txtC3N16.LostFocus, txtC3N13.LostFocus, txtC3N10.LostFocus, txtC3N07.LostFocus, txtC3N04.LostFocus, txtC3N01.LostFocus, _
            txtC4N27.LostFocus, txtC4N24.LostFocus, txtC4N21.LostFocus, txtC4N18.LostFocus, txtC4N15.LostFocus, txtC4N12.LostFocus, txtC4N09.LostFocus, txtC4N06.LostFocus, txtC4N03.LostFocus, txtC4N26.LostFocus, txtC4N23.LostFocus, txtC4N20.LostFocus, txtC4N17.LostFocus, txtC4N14.LostFocus, txtC4N11.LostFocus, txtC4N08.LostFocus, txtC4N05.LostFocus, txtC4N02.LostFocus, txtC4N25.LostFocus, txtC4N22.LostFocus, txtC4N19.LostFocus, txtC4N16.LostFocus, txtC4N13.LostFocus, txtC4N10.LostFocus, txtC4N07.LostFocus, txtC4N04.LostFocus, txtC4N01.LostFocus, _
            txtC5N27.LostFocus, txtC5N24.LostFocus, txtC5N21.LostFocus, txtC5N18.LostFocus, txtC5N15.LostFocus, txtC5N12.LostFocus, txtC5N09.LostFocus, txtC5N06.LostFocus, txtC5N03.LostFocus, txtC5N26.LostFocus, txtC5N23.LostFocus, txtC5N20.LostFocus, txtC5N17.LostFocus, txtC5N14.LostFocus, txtC5N11.LostFocus, txtC5N08.LostFocus, txtC5N05.LostFocus, txtC5N02.LostFocus, txtC5N25.LostFocus, txtC5N22.LostFocus, txtC5N19.LostFocus, txtC5N16.LostFocus, txtC5N13.LostFocus, txtC5N10.LostFocus, txtC5N07.LostFocus, txtC5N04.LostFocus, txtC5N01.LostFocus, _
            txtC6N27.LostFocus, txtC6N24.LostFocus, txtC6N21.LostFocus, txtC6N18.LostFocus, txtC6N15.LostFocus, txtC6N12.LostFocus, txtC6N09.LostFocus, txtC6N06.LostFocus, txtC6N03.LostFocus, txtC6N26.LostFocus, txtC6N23.LostFocus, txtC6N20.LostFocus, txtC6N17.LostFocus, txtC6N14.LostFocus, txtC6N11.LostFocus, txtC6N08.LostFocus, txtC6N05.LostFocus, txtC6N02.LostFocus, txtC6N25.LostFocus, txtC6N22.LostFocus, txtC6N19.LostFocus, txtC6N16.LostFocus, txtC6N13.LostFocus, txtC6N10.LostFocus, txtC6N07.LostFocus, txtC6N04.LostFocus, txtC6N01.LostFocus

        If CARGA_FORMULARIO = False Then
            Exit Sub
        End If

        Dim txtRecuadro As TextBox = CType(sender, TextBox)

        If txtRecuadro.Text = "" Then
            txtRecuadro.BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
        Else
            txtRecuadro.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Validates and saves a cell after its text changes. The order matters: the blank case saves
    ''' first and skips the licence checks, and a number must be from 1 to 90. After that, only
    ''' premium licences go on to the blank-count and duplicate checks and the save. Each rejection
    ''' clears the box, which re-enters this handler on the blank path and stores 0 for that cell.
    ''' </summary>
    Private Sub TextoRecuadroCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txtC1N01.TextChanged, txtC1N27.TextChanged, txtC1N24.TextChanged, txtC1N21.TextChanged, txtC1N18.TextChanged, txtC1N15.TextChanged, txtC1N12.TextChanged, txtC1N09.TextChanged, txtC1N06.TextChanged, txtC1N03.TextChanged, txtC1N26.TextChanged, txtC1N23.TextChanged, txtC1N20.TextChanged, txtC1N17.TextChanged, txtC1N14.TextChanged, txtC1N11.TextChanged, txtC1N08.TextChanged, txtC1N05.TextChanged, txtC1N02.TextChanged, txtC1N25.TextChanged, txtC1N22.TextChanged, txtC1N19.TextChanged, txtC1N16.TextChanged, txtC1N13.TextChanged, txtC1N10.TextChanged, txtC1N07.TextChanged, txtC1N04.TextChanged, _
            txtC2N27.TextChanged, txtC2N24.TextChanged, txtC2N21.TextChanged, txtC2N18.TextChanged, txtC2N15.TextChanged, txtC2N12.TextChanged, txtC2N09.TextChanged, txtC2N06.TextChanged, txtC2N03.TextChanged, txtC2N26.TextChanged, txtC2N23.TextChanged, txtC2N20.TextChanged, txtC2N17.TextChanged, txtC2N14.TextChanged, txtC2N11.TextChanged, txtC2N08.TextChanged, txtC2N05.TextChanged, txtC2N25.TextChanged, txtC2N22.TextChanged, txtC2N19.TextChanged, txtC2N16.TextChanged, txtC2N13.TextChanged, txtC2N10.TextChanged, txtC2N07.TextChanged, txtC2N04.TextChanged, txtC2N01.TextChanged, _
            txtC3N27.TextChanged, txtC3N24.TextChanged, txtC3N21.TextChanged, txtC3N18.TextChanged, txtC3N15.TextChanged, txtC3N12.TextChanged, txtC3N09.TextChanged, txtC3N06.TextChanged, txtC3N03.TextChanged, txtC3N26.TextChanged, txtC3N23.TextChanged, txtC3N20.TextChanged, txtC3N17.TextChanged, txtC3N14.TextChanged, txtC3N11.TextChanged, txtC3N08.TextChanged, txtC3N05.TextChanged, txtC3N02.TextChanged, txtC3N25.TextChanged, txtC3N22.TextChanged, txtC3N19.TextChanged, txtC3N16.TextChanged, txtC3N13.TextChanged, txtC3N10.TextChanged, txtC3N07.TextChanged, txtC3N04.TextChanged, txtC3N01.TextChanged, _
            txtC4N27.TextChanged, txtC4N24.TextChanged, txtC4N21.TextChanged, txtC4N18.TextChanged, txtC4N15.TextChanged, txtC4N12.TextChanged, txtC4N09.TextChanged, txtC4N06.TextChanged, txtC4N03.TextChanged, txtC4N26.TextChanged, txtC4N23.TextChanged, txtC4N20.TextChanged, txtC4N17.TextChanged, txtC4N14.TextChanged, txtC4N11.TextChanged, txtC4N08.TextChanged, txtC4N05.TextChanged, txtC4N02.TextChanged, txtC4N25.TextChanged, txtC4N22.TextChanged, txtC4N19.TextChanged, txtC4N16.TextChanged, txtC4N13.TextChanged, txtC4N10.TextChanged, txtC4N07.TextChanged, txtC4N04.TextChanged, txtC4N01.TextChanged, _
            txtC5N27.TextChanged, txtC5N24.TextChanged, txtC5N21.TextChanged, txtC5N18.TextChanged, txtC5N15.TextChanged, txtC5N12.TextChanged, txtC5N09.TextChanged, txtC5N06.TextChanged, txtC5N03.TextChanged, txtC5N26.TextChanged, txtC5N23.TextChanged, txtC5N20.TextChanged, txtC5N17.TextChanged, txtC5N14.TextChanged, txtC5N11.TextChanged, txtC5N08.TextChanged, txtC5N05.TextChanged, txtC5N02.TextChanged, txtC5N25.TextChanged, txtC5N22.TextChanged, txtC5N19.TextChanged, txtC5N16.TextChanged, txtC5N13.TextChanged, txtC5N10.TextChanged, txtC5N07.TextChanged, txtC5N04.TextChanged, txtC5N01.TextChanged, _
            txtC6N27.TextChanged, txtC6N24.TextChanged, txtC6N21.TextChanged, txtC6N18.TextChanged, txtC6N15.TextChanged, txtC6N12.TextChanged, txtC6N09.TextChanged, txtC6N06.TextChanged, txtC6N03.TextChanged, txtC6N26.TextChanged, txtC6N23.TextChanged, txtC6N20.TextChanged, txtC6N17.TextChanged, txtC6N14.TextChanged, txtC6N11.TextChanged, txtC6N08.TextChanged, txtC6N05.TextChanged, txtC6N02.TextChanged, txtC6N25.TextChanged, txtC6N22.TextChanged, txtC6N19.TextChanged, txtC6N16.TextChanged, txtC6N13.TextChanged, txtC6N10.TextChanged, txtC6N07.TextChanged, txtC6N04.TextChanged, txtC6N01.TextChanged

        ' Returns while code is filling cells, so loads and page changes are neither validated nor
        ' written back.
        If RELLENAR_DATOS_CARTON = True Then
            Return
        End If


        Dim txtRecuadro As TextBox = CType(sender, TextBox)

        'Al principio le comprobaremos si no ha escrito nada más que el 0
        'en tal caso borraremos el cero.
        If txtRecuadro.Text.Length = 2 AndAlso txtRecuadro.Text(0) = "0" Then
            txtRecuadro.Text = txtRecuadro.Text.Substring(1)
        End If

        'Si el recuadro está vacio pasará directo a voliver a blanco
        If txtRecuadro.Text = "" Then
            txtRecuadro.BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
            'Guardamos un 0 en la base de datos en caso de tratarse de una casilla sin número
            'para ello lo haremos desde la propia casilla
            Call GuardarCambiosSerie()
            Exit Sub
        Else
            'Si el número es menor que el 1 o mayor que el 90
            'Vaciamos el recuadro
            Try
                ' A CInt failure lands in the empty Catch, so such text skips the range check and
                ' goes on to the licence checks.
                If CInt(txtRecuadro.Text) < 1 Or CInt(txtRecuadro.Text) > 90 Then
                    MsgBox("El número ha introducir ha de estar entre el 1 y el 90", MsgBoxStyle.Information, "Atención")
                    txtRecuadro.Text = ""
                    Exit Sub
                End If
            Catch ex As Exception

            End Try

        End If

        ' For any licence other than premium the handler stops here, so for those licences only
        ' the blank path above ever calls GuardarCambiosSerie.
        If TIPO_LICENCIA_PROGRAMA <> tipo_licencia.premium Then

            Exit Sub
        Else
            ' The count is taken after the edit, with this cell already filled. On a 27-cell
            ' carton, 15 numbers including the new one leave 12 blanks and pass; a 16th number
            ' leaves 11 and is refused.
            If ComprobarNumeroCasillasDeBingoCarton(txtRecuadro) < 12 Then
                MsgBox("Al menos debe haber 12 casillas sin numeración. Se recomienda una en cada columna y tres de ellas con dos.", MsgBoxStyle.Information, "Atención")
                txtRecuadro.Text = ""
                txtRecuadro.BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
                Exit Sub
            End If

            'Antes de guardar la serie comprobaremos que no se repita ese número en la misma serie.
            If ComprobarSiNumeroCasillaEditadaPerteneceSerie(txtRecuadro, cbseries.SelectedItem.ToString) = False Then
                'Si el número introducido ya está contenido en la misma serie vaciaremos la casilla
                txtRecuadro.Text = ""
                Exit Sub
            Else

                'Guardamos todos los cambios generados sobre la serie.
                GuardarCambiosSerie()
                Exit Sub
            End If
        End If

    End Sub

#End Region

#Region "Casillas"

    ''' <summary>
    ''' Las 27 casillas del cartón nCarton (1 a 6) de la pantalla, txtCnN01 a txtCnN27, en el orden
    ''' de las casillas.
    ''' </summary>
    Private Function ControlesCarton(ByVal nCarton As Integer) As ArrayList
        Dim arrCasillas As New ArrayList

        For iCasilla As Integer = 1 To 27
            ' Controls.Find searches nested containers and takes the first match, so names must
            ' follow "txtC<carton>N<two-digit cell>", e.g. "txtC3N07". A name that is not found
            ' makes the (0) index throw.
            arrCasillas.Add(Me.Controls.Find("txtC" & nCarton & "N" & iCasilla.ToString("00"), True)(0))
        Next

        Return arrCasillas
    End Function

    ''' <summary>
    ''' "casilla1,casilla2,…,casilla27", en el mismo orden que ControlesCarton.
    ''' </summary>
    Private Function NombresCamposCasillas() As String
        Dim arrCampos As New ArrayList

        For iCasilla As Integer = 1 To 27
            arrCampos.Add("casilla" & iCasilla)
        Next

        Return String.Join(",", arrCampos.ToArray)
    End Function

    ''' <summary>
    ''' La dirección en la hoja impresa ("R&lt;fila&gt;C&lt;columna&gt;") de cada casilla del cartón
    ''' nCarton: tres filas de nueve bajo la celda de su nombre (filas 11, 24 y 37; columnas 2 y 12).
    ''' </summary>
    Private Function CasillasTextoHojaExcel(ByVal nCarton As Integer) As ArrayList
        Dim arrDirecciones As New ArrayList
        ' Name cell per carton: carton 3 gives row 11 + 13 × 1 = 24 in column 2, and carton 6
        ' gives row 11 + 13 × 2 = 37 in column 12.
        Dim iFilaNombre As Integer = 11 + 13 * ((nCarton - 1) \ 2)
        Dim iColumnaNombre As Integer = If(nCarton Mod 2 = 1, 2, 12)

        ' Las casillas van de arriba abajo por columnas: la casilla 5 es la fila 2 de la columna 2.
        For iCasilla As Integer = 0 To 26
            ' For carton 1, index 4 (casilla 5): row 11 + 1 + 4 Mod 3 = 13 and column 2 + 4 \ 3 =
            ' 3, giving "R13C3".
            arrDirecciones.Add("R" & (iFilaNombre + 1 + iCasilla Mod 3) & "C" & (iColumnaNombre + iCasilla \ 3))
        Next

        Return arrDirecciones
    End Function

    ''' <summary>
    ''' Número de casillas sin número del cartón al que pertenece la casilla.
    ''' </summary>
    Private Function ComprobarNumeroCasillasDeBingoCarton(ByVal txtCasilla As TextBox) As Integer
        Dim iCasillasBingo As Integer

        ' Character 4 of the name is the carton digit ("txtC3N07" gives 3), so this reads only
        ' one-digit carton numbers from names in that form. A box counts as blank only when its
        ' Text is empty.
        For Each txtRecuadro As TextBox In ControlesCarton(CInt(txtCasilla.Name.Substring(4, 1)))
            If txtRecuadro.Text = "" Then iCasillasBingo = iCasillasBingo + 1
        Next

        Return iCasillasBingo
    End Function

    ''' <summary>
    ''' False, con un aviso, si el número escrito en la casilla ya está en otra casilla de ese cartón
    ''' de la serie.
    ''' </summary>
    Private Function ComprobarSiNumeroCasillaEditadaPerteneceSerie(ByVal txtCasilla As TextBox, ByVal sNombreSerie As String) As Boolean
        ' Uses the same name-based carton lookup. iCasilla is the 1-based cell position found in
        ' ControlesCarton, and it is used to skip the cell's own stored value.
        Dim iCarton As Integer = CInt(txtCasilla.Name.Substring(4, 1))
        Dim iCasilla As Integer = ControlesCarton(iCarton).IndexOf(txtCasilla) + 1
        ' The carton number is the label text after its 11-character prefix, i.e. the carton shown
        ' in that panel on the current page.
        Dim sNumeroCarton As String = Me.Controls.Find("lblCarton" & iCarton, True)(0).Text.Substring(11)
        Dim readLectura As OleDb.OleDbDataReader

        ' Compares the typed text with the stored row, not with the other boxes on screen. A
        ' stored 0 for a blank cell never matches, because "0" cannot pass the range check in
        ' TextRecuadroCambiado.
        readLectura = CONEXION.Ejecutar_SQL("select " & NombresCamposCasillas() & " from numeros_cartones where id_serie=" & Series.ObtenerIdSerie(sNombreSerie) & " and numero_carton=" & sNumeroCarton, CONEXION.Conexion, True)
        While readLectura.Read
            For iContaCasilla As Integer = 1 To 27
                If iContaCasilla <> iCasilla AndAlso readLectura(iContaCasilla - 1).ToString = txtCasilla.Text Then
                    ' The reader is closed before the early return, because the Close after the
                    ' loop is skipped on this path.
                    readLectura.Close()
                    MsgBox("El número " & txtCasilla.Text & " ya está en este cartón de la serie.", MsgBoxStyle.Information, "Atención")
                    Return False
                End If
            Next
        End While
        readLectura.Close()

        Return True
    End Function

    ''' <summary>
    ''' La casilla seleccionada por el usuario (SeleccionRecuadro la pone en amarillo), o Nothing.
    ''' </summary>
    Private Function ObtenerCasillaSeleccionda() As TextBox
        ' Scans cartons 1 to 6 and cells 1 to 27 and returns the first yellow box, so if several
        ' are yellow the lowest carton and cell win.
        For iCarton As Integer = 1 To 6
            For Each txtRecuadro As TextBox In ControlesCarton(iCarton)
                If txtRecuadro.BackColor = Color.Yellow Then Return txtRecuadro
            Next
        Next

        Return Nothing
    End Function

#End Region

#Region "Menu"

    ''' <summary>
    ''' Checks the licence and shows frmNuevaSerie. Unless the dialog returns No, it blanks and
    ''' enables the cells under the fill guard, then refreshes the combo and selects its last item.
    ''' </summary>
    Private Sub tsbNuevaSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNuevaSerie.Click

        'Comprobamos que addemás se disponga de los cartones necesario
        If ComprobarSiDisponeDeLicencia(TipoFuncion.nueva_serie, True, 0) = False Then
            Exit Sub
        End If


        Dim fNuevaSerie As New frmNuevaSerie(frmNuevaSerie.TipoForm.nueva_serie, "")

        If fNuevaSerie.ShowDialog = DialogResult.No Then
            Exit Sub
        End If

        RELLENAR_DATOS_CARTON = True
        Call PonerRecuadrosEnBlanco()
        Call HabilitarRecuadros(True)
        RELLENAR_DATOS_CARTON = False

        'al volver de crear una serie lo más normal es que el usuario quiera empezar a rellenar el cartón
        ID_SERIE = ObtenerUltimoNumeroSerieCreada()
        Call RellenarComboSeries()
        If Me.cbseries.Items.Count > 0 Then
            Me.cbseries.SelectedIndex = Me.cbseries.Items.Count - 1
        End If
    End Sub


    Private Sub tsbModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbModificar.Click

        'El control con la base de datos se realizará al llegar a la siguiente pantalla.

        If cbseries.Items.Count = 0 Then
            MsgBox("No hay ninguna serie creada actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        If cbseries.SelectedIndex = -1 Then
            MsgBox("Por favor, seleccione la serie que desea modificar de la lista desplegable.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        Dim fNuevaSerie As New frmNuevaSerie(frmNuevaSerie.TipoForm.modificar_serie, cbseries.SelectedItem.ToString)

        If fNuevaSerie.ShowDialog = DialogResult.No Then
            Exit Sub
        End If

        ' Clearing the selection runs the -1 branch of cbseries_SelectedIndexChanged, which only
        ' blanks the cells, so nothing is shown until a series is picked again.
        Me.cbseries.SelectedIndex = -1
    End Sub

    Private Sub tsbAbrirSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAbrirSerie.Click
        ' The dialog's result is not checked; whatever ID_SERIE holds afterwards is opened.
        Dim fSeries As New frmSeries
        ' frmSeries deja en ID_SERIE la serie elegida al aceptar.
        fSeries.ShowDialog()

        Call HabilitarRecuadros(True)

        ' When this changes the selection it raises cbseries_SelectedIndexChanged, which already
        ' loads page 1. The explicit reload below then shows the same page again.
        Me.cbseries.SelectedItem = Series.ObtenerNombreDeSerie(ID_SERIE)
        PAGINA = 1

        Call RellenarCasillasDeSerie(ID_SERIE, 1)
    End Sub

    Private Sub tsbEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEliminar.Click
        'Eliminaremos la serie seleccionada
        If cbseries.Items.Count = 0 Then
            MsgBox("No hay ninguna serie creada actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        If cbseries.SelectedIndex = -1 Then
            MsgBox("Por favor, seleccione la serie que desea eliminar de la lista desplegable.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        If MsgBox("¿Desea eliminar la serie " & cbseries.SelectedItem.ToString & " definitivamente?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Atención") = MsgBoxResult.No Then
            Exit Sub
        End If

        Series.EliminarSerie(Series.ObtenerIdSerie(cbseries.SelectedItem.ToString))
        ' After the delete, CargarPantalla rebuilds the combo and shows the first remaining series
        ' at page 1.
        Call CargarPantalla()

    End Sub

    ''' <summary>
    ''' Prints the six cartons of the current page as they stand on screen, not as stored. It opens
    ''' Cartones.xls from DIRECTORIO_PROGRAMA in a new Excel instance, writes each carton into the
    ''' active sheet and prints it. On error Excel is quit without the book being closed first.
    ''' </summary>
    Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click

        'Comprobamos que addemás se disponga de los cartones necesario
        If ComprobarSiDisponeDeLicencia(TipoFuncion.imprimir_cartones, True, 0) = False Then
            Exit Sub
        End If

        If cbseries.Items.Count = 0 Then
            MsgBox("No hay ninguna serie creada actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        If cbseries.SelectedIndex = -1 Then
            MsgBox("Por favor, seleccione la serie que desea imprimir de la lista desplegable.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        Dim oEXCELApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
        oEXCELApp.Workbooks.Open(DIRECTORIO_PROGRAMA & "\Cartones.xls")

        Dim oBook As Microsoft.Office.Interop.Excel.Workbook
        Dim oHoja As Microsoft.Office.Interop.Excel.Worksheet

        oBook = oEXCELApp.ActiveWorkbook

        oHoja = oBook.ActiveSheet

        Try

            ' Each carton's errors are caught inside EscribirNumerosCartonImprimir, so a failing
            ' carton does not stop the others or the printout.
            For i As Integer = 1 To 6
                Call EscribirNumerosCartonImprimir(i, oHoja)
            Next

            oHoja.PrintOut()
            ' False discards the values just written, leaving Cartones.xls unchanged for the next
            ' print.
            oBook.Close(False)
            oEXCELApp.Quit()

        Catch ex As Exception
            MsgBox(ex.Message & " |tsbImprimir_Click", MsgBoxStyle.Critical, "Error")
            oEXCELApp.Quit()
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Opens the generator dialog after the licence check, then reloads everything with
    ''' CargarPantalla. This lands on the first series at page 1 whatever was shown before.
    ''' </summary>
    Private Sub tsbGenerador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGenerador.Click
        If ComprobarSiDisponeDeLicencia(TipoFuncion.generador_cartones, True) = False Then
            Exit Sub
        End If

        Dim fGenerador As New frmGeneradorSeries
        fGenerador.ShowDialog()

        Call CargarPantalla()
    End Sub

    Private Sub tsbAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAyuda.Click
        ' Passes a web address to the shell, which opens it with the system's default handler.
        System.Diagnostics.Process.Start("www.renvitro.example/bingo/ayuda_bingo.html")
    End Sub

    ''' <summary>
    ''' Steps back one page and reloads it under the fill guard, lowering the guard afterwards.
    ''' PAGINA is decremented before the ID_SERIE check, so with no series loaded the counter still
    ''' moves.
    ''' </summary>
    Private Sub tsbAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAtras.Click

        If PAGINA > 1 Then
            PAGINA = PAGINA - 1

            If ID_SERIE = 0 Then
                Exit Sub
            Else
                RELLENAR_DATOS_CARTON = True
                Call PonerRecuadrosEnBlanco()
                Call RellenarCasillasDeSerie(ID_SERIE, PAGINA)
                RELLENAR_DATOS_CARTON = False
            End If
        End If
    End Sub

    Private Sub tsbsiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbsiguiente.Click

        ' Moves forward only while the series has more cartons than the pages seen so far. With 14
        ' cartons, page 2 passes (14 > 12) and page 3 then shows 13 and 14; on page 3, 14 ≤ 18
        ' stops with the message.
        If ObtenerNumeroDeCartonesSerie(ID_SERIE) <= (PAGINA * 6) Then
            MsgBox("No hay más cartones creados para esta serie. Para añadir cartones pulse en el botón 'Modificar serie' de la barra de herramientas.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        Else
            If ID_SERIE = 0 Then
                Exit Sub
            Else
                PAGINA = PAGINA + 1
                RELLENAR_DATOS_CARTON = True
                Call PonerRecuadrosEnBlanco()
                Call RellenarCasillasDeSerie(ID_SERIE, PAGINA)
                RELLENAR_DATOS_CARTON = False
            End If
        End If
    End Sub

    Private Sub tsbIntroducirNumero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbIntroducirNumero.Click
        'Pulsando el botón se utilizará el recuadro seleccionado del cartón. Si no hay ningún recuadro
        'seleccionado se preguntará que se quiere cambiar, y se permitirá al usuario introducir a mano el
        'numero de la casilla.
        Dim txtRecuadro As TextBox
        Dim sNumero As String = ""
        Dim iNumero As Integer

        Try

            ' The target must be yellow, i.e. clicked through SeleccionRecuadro and not yet
            ' recoloured by CuadroTextopierdeFoco.
            txtRecuadro = ObtenerCasillaSeleccionda()

            'Si no hay casilla seleccionada.
            If txtRecuadro Is Nothing Then
                MsgBox("Por favor, seleccione primero la casilla de alguno de los cartones que desea modificar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If
            ' Cancel returns an empty string, so CInt fails and the inner Catch shows the range
            ' message without touching the cell.
            sNumero = InputBox("Escriba el número que desea poner en la casilla.", "Número de la casilla", "", -1, -1)

            'Comprobamos que sea numérico y esté ente 1 y 90
            Try
                iNumero = CInt(sNumero)

                If iNumero < 1 Or iNumero > 90 Then
                    MsgBox("Por favor, escriba un número un número comprendido entre el 1 y el 90", MsgBoxStyle.Information, "Atención")
                    Exit Sub
                Else
                    ' Setting the text raises TextChanged, which applies the licence, blank-cell
                    ' and series checks and saves when allowed. Like a key typed into the cell,
                    ' this edit lowers the fill guard.
                    RELLENAR_DATOS_CARTON = False
                    txtRecuadro.Text = CStr(iNumero)
                    txtRecuadro.BackColor = Color.White
                End If

            Catch ex3 As Exception
                MsgBox("Por favor, escriba un número un número comprendido entre el 1 y el 90", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End Try


        Catch ex As Exception
            MsgBox(ex.Message & " |tsbIntroducirNumero_Click", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the selected cell, marking it as unnumbered. TextChanged's blank path saves 0 for it
    ''' without any licence check.
    ''' </summary>
    Private Sub tsbIntroducirSimbolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbIntroducirSimbolo.Click
        'Hacemos blanco la casilla seleccionada. Por lo cual significa que no hay número y nunca saldrá.
        Dim txtRecuadro As TextBox

        Try
            txtRecuadro = ObtenerCasillaSeleccionda()

            If txtRecuadro Is Nothing Then
                MsgBox("Por favor, seleccione primero la casilla de alguno de los cartones que desea modificar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            Try
                txtRecuadro.BackColor = Color.FromArgb(COLOR_CASILLA_BINGO)
                ' Emptying the box raises TextChanged, which stores 0 for the cell; like a key
                ' typed into the cell, this edit lowers the fill guard.
                RELLENAR_DATOS_CARTON = False
                txtRecuadro.Text = ""
            Catch ex3 As Exception
                MsgBox("Por favor, escriba un número un número comprendido entre el 1 y el 90", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End Try


        Catch ex As Exception
            MsgBox(ex.Message & " |tsbIntroducirNumero_Click", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub cbseries_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbseries.SelectedIndexChanged
        ' A real selection resets to page 1, looks up ID_SERIE by name and loads the series under
        ' the fill guard. The -1 branch, reached for example from tsbModificar_Click, only blanks
        ' the cells and lowers the guard again.
        If Me.cbseries.SelectedIndex <> -1 Then
            RELLENAR_DATOS_CARTON = True
            Call PonerRecuadrosEnBlanco()
            PAGINA = 1
            ID_SERIE = Series.ObtenerIdSerie(Me.cbseries.SelectedItem.ToString)

            Call RellenarCasillasDeSerie(ID_SERIE, 1)
        Else
            RELLENAR_DATOS_CARTON = True
            Call PonerRecuadrosEnBlanco()
            RELLENAR_DATOS_CARTON = False
        End If
    End Sub


End Class
