' Generates a new series of bingo cards from the form's name and card-count inputs and writes
' every card cell into the numeros_cartones table. Each card has 27 cells numbered down the
' columns: cells 1 to 3 are column 1, 4 to 6 are column 2, and so on, so a cell's row is ((cell -
' 1) Mod 3) + 1. CrearSerie fills each column with three sorted numbers from that column's range.
' It blanks one cell per column with 0, rotating the row across each group of three columns, and
' PonerColumnaDosCasillasBingo then blanks one more cell in three different columns. The three
' position properties carry row numbers between these methods and across calls, so they must be
' back at 0 before each new card starts.
Imports Access

Public Class frmGeneradorSeries
    ''' <summary>
    ''' Row numbers 1 to 3 already used, with 0 meaning unused. PosicionCasillaBingoEnColumna
    ''' records the rows it blanks here, and ObtenerCasillaColumnaNoTengaBingo overwrites them while
    ''' reading a column. PonerColumnaDosCasillasBingo clears all three when a card is finished.
    ''' </summary>
    Private nPosicionCasillaBingoA As Integer
    Private nPosicionCasillaBingoB As Integer
    Private nPosicionCasillaBingoC As Integer
    ''' <summary>
    ''' Casilla de la columna que debe tener un número con fibgo de bigo, si existe
    ''' </summary>
    Private Property POSICION_CASILLA_BINGO_A() As Integer
        Get
            Return nPosicionCasillaBingoA
        End Get
        Set(ByVal Value As Integer)
            nPosicionCasillaBingoA = Value
        End Set
    End Property
    Private Property POSICION_CASILLA_BINGO_B() As Integer
        Get
            Return nPosicionCasillaBingoB
        End Get
        Set(ByVal Value As Integer)
            nPosicionCasillaBingoB = Value
        End Set
    End Property
    Private Property POSICION_CASILLA_BINGO_C() As Integer
        Get
            Return nPosicionCasillaBingoC
        End Get
        Set(ByVal Value As Integer)
            nPosicionCasillaBingoC = Value
        End Set
    End Property
    ''' <summary>
    ''' Crear nueva serie. 
    ''' </summary>
    ''' <returns>Boolean: Si se ha generado o no la serie correctamente
    ''' </returns>
    ''' <remarks>No pueden salir numeros duplicados por columna</remarks>
    Private Function CrearSerie()
        ' Reused for every column: it is cleared, filled with three distinct numbers, and then
        ' written out.
        Dim aNumeros As New ArrayList
        Try

            ' Validation runs before anything is saved, so a rejected input leaves the database
            ' untouched.
            If txtNombreSerie.Text = "" Then
                MsgBox("Por favor, escriba el nombre de la serie que quiere crear.", MsgBoxStyle.Information, "Atención")
                Return False
            End If
            If nudCartones.Value = 0 Then
                MsgBox("Por favor, seleccione el número de cartonesque contendrá la serie.", MsgBoxStyle.Information, "Atención")
                Return False
            End If

            If Series.ComprobarNombreSerieExiste(txtNombreSerie.Text) Then
                MsgBox("Ya existe un nombre de serie guardada con el nombre: " & txtNombreSerie.Text & ". Por favor, escriba otro nombre diferente.", MsgBoxStyle.OkOnly, "Atención")
                Return False
            End If

            ' The series must be saved first so that ObtenerUltimoNumeroSerieCreada returns its
            ' id, both for the card count and for every cell update below.
            Series.GuardarSerieBBDD(txtNombreSerie.Text) 'Guardamos el nombre de la nueva serie en la bbdd
            Series.GuardarNumeroCartonesSerieCreada(Series.ObtenerUltimoNumeroSerieCreada(), nudCartones.Value, 1)

            Dim nIdSerie As Integer

            nIdSerie = Series.ObtenerUltimoNumeroSerieCreada()

            ' The loop runs at least once because a card count of 0 was rejected above.
            For nCarton As Integer = 1 To CInt(nudCartones.Value) 'Bucle para crear los cartones que pide el usuario

                For nColumna As Integer = 1 To 9
                    aNumeros.Clear()
                    ' Sorting after each add keeps the column ascending from top to bottom; for
                    ' example, in column 2 the draws 17, 12, 19 end up as 12, 17, 19 in cells 4, 5
                    ' and 6.
                    For nCasilla As Integer = 1 To 3 ' Generamos los tres números de cada fila
                        aNumeros.Add(NumeroAleatorioRango(nColumna, aNumeros))
                        aNumeros.Sort()
                    Next nCasilla

                    Dim nPosicionCasillaBingo As Integer 'Obtenemos la posición
                    For nCasilla As Integer = 1 To 3
                        nPosicionCasillaBingo = nCasilla + (nColumna - 1) * 3 'Obtenemos la casilla donde guardará ese número
                        GuardarValorCasilla(nIdSerie, nCarton, nPosicionCasillaBingo, aNumeros(nCasilla - 1))
                    Next
                    ' Overwrites one of the three numbers just written with 0.
                    ' PosicionCasillaBingoEnColumna gives columns 1 to 3 one blank in each row,
                    ' and does the same for columns 4 to 6 and 7 to 9, so each row leaves this
                    ' loop with three blanks.
                    GuardarValorCasilla(nIdSerie, nCarton, PosicionCasillaBingoEnColumna(nColumna), 0) 'Se escoge aleatoriamente una posicion de laNumeros_cartones donde se debe poner un 0
                Next

                'Ya están puestos los numeros por columna, asi que hay que quitar 4 casillas bingos. Dejando 2 casillas bingos por columna
                PonerColumnaDosCasillasBingo(nIdSerie, nCarton)

            Next
            ' Set only after every card is written; any exception skips it and the method returns
            ' False.
            Series.NOMBRE_SERIE_CREADA = txtNombreSerie.Text
            Return True

        Catch ex As Exception
            ' Rows already written for the series and its cards are not removed when this path is
            ' taken.
            MsgBox(ex.Message & " |CrearSerie", MsgBoxStyle.Critical, "Error")
            GoTo salir
        End Try
salir:
        Return False

    End Function
    ''' <summary>
    ''' Grabar el valor generador aleatoriamente para cada casilla
    ''' </summary>
    Private Sub GuardarValorCasilla(ByVal nId_serie As Integer, ByVal nCarton As Integer, ByVal nCasilla As Integer, ByVal nValor As Integer)
        Dim strsql As String = ""
        Try
            ' This is an update, not an insert, so the card's row for this series must already
            ' exist or no row changes. The column name is built from the cell number; for example,
            ' cell 14 gives casilla14.
            strsql = "update numeros_cartones set casilla" & nCasilla & "=" & nValor & " where numero_carton=" & nCarton & " and id_serie=" & nId_serie
            General.CONEXION.Ejecutar_SQL(strsql, General.CONEXION.Conexion, True)
        Catch ex As Exception
            ' The error is shown and rethrown, so CrearSerie stops and the series is not reported
            ' as created.
            MsgBox(ex.Message & " |GuardarValorCasilla", MsgBoxStyle.Critical, "Error")
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Poner el número obligatoriamente por cada columna
    ''' </summary>
    Private Function PosicionCasillaBingoEnColumna(ByVal nColumna As Integer) As Integer
        Dim bCorrecto As Boolean = True
        Dim nPosicionCasilla As Integer
        Dim nPosicionCasillaBingo As Integer
        Dim nContador As Integer
        While bCorrecto
            'Comprobamos si la posición en la columna del número de la casilla bingo correspondería a la primera, segunda o tercera 
            'casilla de la columna
            Dim nNumeroSorteo As Integer = Sorteo.SORTEO.Next(1, 91)
            If nNumeroSorteo >= 1 And nNumeroSorteo <= 32 Then
                nPosicionCasilla = 1
                If nColumna = 1 Then
                    nPosicionCasillaBingo = 1
                ElseIf nColumna = 2 Then
                    nPosicionCasillaBingo = 4
                ElseIf nColumna = 3 Then
                    nPosicionCasillaBingo = 7
                ElseIf nColumna = 4 Then
                    nPosicionCasillaBingo = 10
                ElseIf nColumna = 5 Then
                    nPosicionCasillaBingo = 13
                ElseIf nColumna = 6 Then
                    nPosicionCasillaBingo = 16
                ElseIf nColumna = 7 Then
                    nPosicionCasillaBingo = 19
                ElseIf nColumna = 8 Then
                    nPosicionCasillaBingo = 22
                ElseIf nColumna = 9 Then
                    nPosicionCasillaBingo = 25
                End If
            ElseIf nNumeroSorteo >= 33 And nNumeroSorteo <= 65 Then
                nPosicionCasilla = 2
                If nColumna = 1 Then
                    nPosicionCasillaBingo = 2
                ElseIf nColumna = 2 Then
                    nPosicionCasillaBingo = 5
                ElseIf nColumna = 3 Then
                    nPosicionCasillaBingo = 8
                ElseIf nColumna = 4 Then
                    nPosicionCasillaBingo = 11
                ElseIf nColumna = 5 Then
                    nPosicionCasillaBingo = 14
                ElseIf nColumna = 6 Then
                    nPosicionCasillaBingo = 17
                ElseIf nColumna = 7 Then
                    nPosicionCasillaBingo = 20
                ElseIf nColumna = 8 Then
                    nPosicionCasillaBingo = 23
                ElseIf nColumna = 9 Then
                    nPosicionCasillaBingo = 26
                End If
            ElseIf nNumeroSorteo >= 66 Then
                nPosicionCasilla = 3
                If nColumna = 1 Then
                    nPosicionCasillaBingo = 3
                ElseIf nColumna = 2 Then
                    nPosicionCasillaBingo = 6
                ElseIf nColumna = 3 Then
                    nPosicionCasillaBingo = 9
                ElseIf nColumna = 4 Then
                    nPosicionCasillaBingo = 12
                ElseIf nColumna = 5 Then
                    nPosicionCasillaBingo = 15
                ElseIf nColumna = 6 Then
                    nPosicionCasillaBingo = 18
                ElseIf nColumna = 7 Then
                    nPosicionCasillaBingo = 21
                ElseIf nColumna = 8 Then
                    nPosicionCasillaBingo = 24
                ElseIf nColumna = 9 Then
                    nPosicionCasillaBingo = 27
                End If
            End If
            ' The first acceptance stores the row in A, and the second needs a different row,
            ' which it stores in B. The third needs the remaining row and then clears A and B, so
            ' the next column starts a new group of three. A repeated row loops back for another
            ' draw.
            If POSICION_CASILLA_BINGO_A <> 0 Then
                If POSICION_CASILLA_BINGO_B <> 0 Then
                    If nPosicionCasilla = POSICION_CASILLA_BINGO_A Or nPosicionCasilla = POSICION_CASILLA_BINGO_B Then
                        'Es incorrecto, ya tenemos otra casilla bingo en esa carton y esa fila
                        bCorrecto = True
                    Else
                        bCorrecto = False
                        POSICION_CASILLA_BINGO_A = 0
                        POSICION_CASILLA_BINGO_B = 0
                    End If
                Else
                    If nPosicionCasilla = POSICION_CASILLA_BINGO_A Then
                        'Es incorrecto, ya tenemos otra casilla bingo en esa carton y esa fila
                        bCorrecto = True
                    Else
                        POSICION_CASILLA_BINGO_B = nPosicionCasilla
                        bCorrecto = False
                    End If
                End If
            Else
                If nPosicionCasilla = 1 Then
                    POSICION_CASILLA_BINGO_A = 1
                ElseIf nPosicionCasilla = 2 Then
                    POSICION_CASILLA_BINGO_A = 2
                ElseIf nPosicionCasilla = 3 Then
                    POSICION_CASILLA_BINGO_A = 3
                End If
                bCorrecto = False
            End If
            'Para evitar bucles infinitos
            If nContador >= 1000 Then
                bCorrecto = False
            End If
        End While
       
        ' Only the cell number is returned; the row stays recorded in the properties for the next
        ' column.
        Return nPosicionCasillaBingo
    End Function
    ''' <summary>
    ''' Escoge las dos columnas bingo que va a tener el carton
    ''' </summary>
    Private Function PonerColumnaDosCasillasBingo(ByVal nId_serie As Integer, ByVal nCarton As Integer) As ArrayList


        ' aColumnaBuenas holds the columns drawn for this card and aColumnaMalas the cells blanked
        ' in them; entries are added and removed in pairs.
        Dim aColumnaBuenas As New ArrayList
        Dim aColumnaMalas As New ArrayList
        Dim bTerminado As Boolean = False
        Dim nColumna As Integer
        Dim nNumero As Integer
        While Not bTerminado

            ' Each column gets ten of the ninety draw values, so columns are picked with equal
            ' chance.
            Dim nNumeroSorteo As Integer = Sorteo.SORTEO.Next(1, 91)
            If nNumeroSorteo >= 1 And nNumeroSorteo <= 10 Then
                nColumna = 1
            ElseIf nNumeroSorteo >= 11 And nNumeroSorteo <= 20 Then
                nColumna = 2
            ElseIf nNumeroSorteo >= 21 And nNumeroSorteo <= 30 Then
                nColumna = 3
            ElseIf nNumeroSorteo >= 31 And nNumeroSorteo <= 40 Then
                nColumna = 4
            ElseIf nNumeroSorteo >= 41 And nNumeroSorteo <= 50 Then
                nColumna = 5
            ElseIf nNumeroSorteo >= 51 And nNumeroSorteo <= 60 Then
                nColumna = 6
            ElseIf nNumeroSorteo >= 61 And nNumeroSorteo <= 70 Then
                nColumna = 7
            ElseIf nNumeroSorteo >= 71 And nNumeroSorteo <= 80 Then
                nColumna = 8
            ElseIf nNumeroSorteo >= 81 And nNumeroSorteo <= 90 Then
                nColumna = 9
            End If


            ' A column keeps at most one extra blank per card, so the three extra blanks always fall
            ' in three different columns. A column whose candidate cell is rejected may be drawn
            ' again, with another cell.
            If Not aColumnaBuenas.Contains(nColumna) Then
                aColumnaBuenas.Add(nColumna)
                ' The column already holds one blank, so this returns one of its two numbered
                ' cells. The properties it changes are cleared before this method returns.
                aColumnaMalas.Add(ObtenerCasillaColumnaNoTengaBingo(nId_serie, nCarton, nColumna, 0))
                ' The row check reads the database, so it counts the cells blanked earlier in this
                ' loop. Each row starts with three blanks, so a row that refuses here already has
                ' four. Three extra blanks with no row above four means each row gets exactly one,
                ' ending with four blanks and five numbers per row.
                If ComprobarSiFilaCasillaMaximoCasillasBingo(nId_serie, nCarton, aColumnaMalas((aColumnaMalas.Count - 1)).ToString) Then
                    ' A rejection undoes both entries, so the same column may be drawn again and
                    ' may offer a different cell.
                    aColumnaMalas.RemoveAt(aColumnaMalas.Count - 1)
                    aColumnaBuenas.Remove(nColumna)
                Else
                    ' The blank is written immediately so that the next row check counts it.
                    GuardarValorCasilla(nId_serie, nCarton, aColumnaMalas(aColumnaMalas.Count - 1), 0)
                End If
            End If

            ' Counts every draw, including draws that hit an already chosen column.
            nNumero += 1
            ' After 1000 draws this returns early. Cells blanked so far stay at 0, and the
            ' position fields are cleared for the next card.
            If nNumero > 1000 Then
                POSICION_CASILLA_BINGO_A = 0
                POSICION_CASILLA_BINGO_B = 0
                POSICION_CASILLA_BINGO_C = 0
                aColumnaBuenas.Clear()
                aColumnaBuenas.Add(1)
                aColumnaBuenas.Add(4)
                aColumnaBuenas.Add(8)
                Return aColumnaBuenas
            End If
            ' Three extra blanks complete the card. Clearing A, B and C here lets the next card's
            ' first column start with no recorded rows. CrearSerie does not use the returned list.
            If aColumnaMalas.Count = 3 Then
                bTerminado = True
                POSICION_CASILLA_BINGO_A = 0
                POSICION_CASILLA_BINGO_B = 0
                POSICION_CASILLA_BINGO_C = 0
                Return aColumnaMalas
            End If
        End While
        Return aColumnaMalas
    End Function
    ''' <summary>
    ''' Devuelve si useña fila con 4 casillas bingo
    ''' </summary>
    Private Function ComprobarSiFilaCasillaMaximoCasillasBingo(ByVal serie As Integer, ByVal carton As Integer, ByVal cCasilla As String) As Boolean
        Dim reader As System.Data.OleDb.OleDbDataReader = Nothing
        Dim strsql As String = ""
        Dim nContador As Integer = 0
        Try
            ' The cell arrives as text and is converted back to a number for the row lookup.
            strsql = ObtenerNombresCasillasFilaDeCasilla(cCasilla)
            ' Selects the nine cells of that row in column order.
            reader = General.CONEXION.Ejecutar_SQL("select " & strsql & " from numeros_cartones where id_serie=" & serie & " and numero_carton=" & carton, General.CONEXION.Conexion, True)
            While reader.Read
                For i As Integer = 0 To 8
                    ' Counts zeros across all nine cells, which relies on the select listing
                    ' exactly nine columns for indices 0 to 8.
                    If reader(i) = 0 Then
                        nContador = nContador + 1
                    End If
                Next
            End While
            reader.Close()
            ' Returns True only for exactly four zeros; three or fewer gives False.
            If nContador = 4 Then
                Return True
            End If
        Catch ex As Exception
            ' A failed query is reported and then treated as not full, so the caller blanks the
            ' cell anyway.
            MsgBox(ex.Message & " |ComprobarSiFilaCasillaMaximoCasillasBingo", MsgBoxStyle.Critical, "Error")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Obtiene un string con el nombre de las casillas que están en la Misma fila de la casilla que le pasemos
    ''' </summary>
    Private Function ObtenerNombresCasillasFilaDeCasilla(ByVal casilla As Integer) As String
        Dim cResultado As String = ""
        Try
            ' Cells in the same row differ by 3, so the three lists are rows 1, 2 and 3. Any
            ' number outside 1 to 27 yields an empty string.
            If casilla = 1 Or casilla = 4 Or casilla = 7 Or casilla = 10 Or casilla = 13 Or casilla = 16 Or casilla = 19 Or casilla = 22 Or casilla = 25 Then
                cResultado = "casilla1,casilla4,casilla7,casilla10,casilla13,casilla16,casilla19,casilla22,casilla25"
            ElseIf casilla = 2 Or casilla = 5 Or casilla = 8 Or casilla = 11 Or casilla = 14 Or casilla = 17 Or casilla = 20 Or casilla = 23 Or casilla = 26 Then
                cResultado = "casilla2,casilla5,casilla8,casilla11,casilla14,casilla17,casilla20,casilla23,casilla26"
            ElseIf casilla = 3 Or casilla = 6 Or casilla = 9 Or casilla = 12 Or casilla = 15 Or casilla = 18 Or casilla = 21 Or casilla = 24 Or casilla = 27 Then
                cResultado = "casilla3,casilla6,casilla9,casilla12,casilla15,casilla18,casilla21,casilla24,casilla27"
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " |ObtenerNombresCasillasFilaDeCasilla", MsgBoxStyle.Critical, "Error")
        End Try

        Return cResultado
    End Function

    ''' <summary>
    ''' Devuelve un número aleatorio dentro de la columna que le digamos 
    ''' </summary>
    ''' <returns>Integer: numero aleatorio</returns>
    Private Function NumeroAleatorioRango(ByVal nColumna As Integer, ByVal aNumerosColumna As ArrayList) As Integer
        Dim nNumero As Integer
        Dim bEncontrado As Boolean = False
        Dim nContador As Integer
        ' Column n covers the ten numbers from (n - 1) * 10 + 1 to n * 10; for example, column 5
        ' draws from 41 to 50. A value already in aNumerosColumna is drawn again.
        While Not bEncontrado
            If nColumna = 1 Then 'Si es la primera columna
                nNumero = Sorteo.SORTEO.Next(1, 11)
            ElseIf nColumna = 2 Then
                nNumero = Sorteo.SORTEO.Next(11, 21)
            ElseIf nColumna = 3 Then
                nNumero = Sorteo.SORTEO.Next(21, 31)
            ElseIf nColumna = 4 Then
                nNumero = Sorteo.SORTEO.Next(31, 41)
            ElseIf nColumna = 5 Then
                nNumero = Sorteo.SORTEO.Next(41, 51)
            ElseIf nColumna = 6 Then
                nNumero = Sorteo.SORTEO.Next(51, 61)
            ElseIf nColumna = 7 Then
                nNumero = Sorteo.SORTEO.Next(61, 71)
            ElseIf nColumna = 8 Then
                nNumero = Sorteo.SORTEO.Next(71, 81)
            ElseIf nColumna = 9 Then
                nNumero = Sorteo.SORTEO.Next(81, 91)
            End If
            'Comprobamos si ya exite el número en el array
            If aNumerosColumna.Contains(nNumero) Then
                bEncontrado = False
            Else
                bEncontrado = True
            End If
            nContador = nContador + 1
            'EVITAMOS BUCLES INFINITOS
            If nContador = 1000 Then
                Return nNumero
            End If
        End While

        Return nNumero

    End Function
    Private Function ObtenerCasillaColumnaNoTengaBingo(ByVal id_serie As Integer, ByVal nCarton As Integer, ByVal nColumna As Integer, Optional ByVal nFila As Integer = 0) As Integer
        Dim reader As System.Data.OleDb.OleDbDataReader = Nothing
        Dim strSQL As String = ""
        Dim nCasilla As Integer
        Dim aCasillasNoBingoColumna As New ArrayList
        Try
            ' Builds the three column names; for example, column 3 gives
            ' casilla7,casilla8,casilla9.
            For nCasilla = 1 To 3
                strSQL = strSQL & "casilla" & nCasilla + ((nColumna - 1) * 3)
                If nCasilla < 3 Then
                    strSQL = strSQL & ","
                End If
            Next
            reader = General.CONEXION.Ejecutar_SQL("select " & strSQL & " from numeros_cartones where id_serie=" & id_serie & " and numero_carton=" & nCarton, General.CONEXION.Conexion, True)
            While reader.Read
                For nCasilla = 1 To 3
                    ' Non-zero cells are the candidates. With the single blank from the first
                    ' pass, two remain, listed top to bottom.
                    If CInt(reader(nCasilla - 1)) <> 0 Then
                        aCasillasNoBingoColumna.Add(nCasilla + ((nColumna - 1) * 3))
                        Dim nFilaPosible As Integer = nCasilla
                        ' Records candidate rows into A, B and C in the order they are met;
                        ' PonerColumnaDosCasillasBingo clears them afterwards.
                        If POSICION_CASILLA_BINGO_A <> 0 Then
                            If POSICION_CASILLA_BINGO_B <> 0 Then
                                If nFilaPosible <> POSICION_CASILLA_BINGO_A And nFilaPosible <> POSICION_CASILLA_BINGO_B Then
                                    POSICION_CASILLA_BINGO_C = nCasilla
                                End If
                            Else
                                If nCasilla <> POSICION_CASILLA_BINGO_A Then
                                    POSICION_CASILLA_BINGO_B = nFilaPosible
                                End If
                            End If
                        Else
                            POSICION_CASILLA_BINGO_A = nFilaPosible
                        End If
                    End If
                Next
            End While
            reader.Close()

            ' Draws 1 to 49 pick the upper candidate and 50 to 98 the lower, so each has exactly
            ' half of the 98 values. Index 1 needs a second candidate, which exists while the
            ' column holds only its one blank.
            If Sorteo.SORTEO.Next(1, 99) < 50 Then
                nCasilla = aCasillasNoBingoColumna(0)
            Else
                nCasilla = aCasillasNoBingoColumna(1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message & " |ObtenerCasillaColumnaNoTengaBingo", MsgBoxStyle.Critical, "Error")
        End Try
        Return nCasilla
    End Function
    Private Sub btnCrear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrear.Click
        Me.Cursor = Cursors.WaitCursor
        ' The checks run in this order and every exit restores the cursor. The second and third
        ' checks pass the requested card count, and the first passes 0.
        If Not General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.nueva_serie, True, 0) Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If Not General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_2_cartones, False, nudCartones.Value) Then
            Me.Cursor = Cursors.Default
            MsgBox("No puede crear más cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If
        If Not General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_8_cartones, False, nudCartones.Value) Then
            Me.Cursor = Cursors.Default
            MsgBox("No puede crear más cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        ' CrearSerie shows its own messages on failure, so only the cursor is reset here.
        If CrearSerie() = False Then
            Me.Cursor = Cursors.Default

            Exit Sub
        End If

        Me.Cursor = Cursors.Default
        MsgBox("La serie se ha creado correctamente.", MsgBoxStyle.Information, "Atención")
        ' The form closes only after a successful creation; on failure it stays open so the user
        ' can try again.
        Me.Close()

    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
