' Keeps module-wide state about bingo series and runs the database work for the tables series,
' numeros_cartones, cartones_favoritos and configuracion through the shared CONEXION object. Most
' methods build SQL text, or parallel lists of field names, values and value types, then read an
' OleDbDataReader and close it after the Try block. Errors are shown in a MsgBox tagged with a
' method name and are not rethrown, so callers get default results (0, False, an empty list or an
' empty name) when something fails. Card rows are keyed by id_serie, so a series row and its id
' must exist before GuardarNumeroCartonesSerieCreada is called. Each card stores 27 cells,
' casilla1 to casilla27, and a card line n is read from casilla n, n+3, up to n+24.
Imports Access
Imports System.Data.OleDb
Module Series

#Region "MIEMBROS PRIVADOS"

    Private nIdSerie As Integer ' GUARDA EL ID DE LA SERIE QUE SE ESTA TRATANDO
    Private nPagina As Integer ' PÁGINA DE ID_SERIE
    Private nCartonesNuevaSerie As Integer ' NÚMERO DE CARTONES QUE SE UA A CREAR UNA SERIE
    Private nUltimaSerieJugada As Integer ' GUARDA EN DATOS EL ULTIMA SERIE QUE SE JUGO Y SIRVE PARA SABER POR DONDE SE QUEDO LA ULTIMA VEZ
    ''' <summary>
    ''' Filled by ColorCasillasBingo from the configuracion table.
    ''' </summary>
    Private nColorCasillaBingo As Integer
    Private cNombreNuevaSerie As String
    Private cNombreSerieGenerada As String
    ''' <summary>
    ''' Series ids in play, replaced wholesale by CargarCartonesSeriesFavoritasEnPropiedades.
    ''' </summary>
    Private aSeries As New ArrayList
    ''' <summary>
    ''' Cached by ObtenerJugarSeriesPc from the configuracion flag.
    ''' </summary>
    Private bSeriesPc As Boolean
    ''' <summary>
    ''' Card numbers in play, appended to by CargarCartonesSeriesFavoritasEnPropiedades.
    ''' </summary>
    Private aCartones As New ArrayList
    Private bTiempoParado As Boolean

#End Region

#Region "PROPIEDADES"
    Public Property ID_SERIE() As Integer
        Get
            Return nIdSerie
        End Get

        Set(ByVal value As Integer)
            nIdSerie = value
        End Set
    End Property

    Public Property PAGINA() As Integer
        Get
            Return nPagina
        End Get

        Set(ByVal value As Integer)
            nPagina = value
        End Set
    End Property

    Public Property NOMBRE_NUEVA_SERIE() As String
        Get
            Return cNombreNuevaSerie
        End Get

        Set(ByVal value As String)
            cNombreNuevaSerie = value
        End Set
    End Property

    Public Property CARTONES_NUEVA_SERIE() As Integer
        Get
            Return nCartonesNuevaSerie
        End Get

        Set(ByVal value As Integer)
            nCartonesNuevaSerie = value
        End Set
    End Property

    Public Property COLOR_CASILLA_BINGO() As Integer
        Get
            Return nColorCasillaBingo
        End Get

        Set(ByVal value As Integer)
            nColorCasillaBingo = value
        End Set
    End Property

    Public Property ULTIMA_SERIE_JUGADA() As Integer
        Get
            Return nUltimaSerieJugada
        End Get

        Set(ByVal value As Integer)
            nUltimaSerieJugada = value
        End Set
    End Property

    Public Property JUGAR_SERIES_PC() As Boolean
        Get
            Return bSeriesPc
        End Get

        Set(ByVal value As Boolean)
            bSeriesPc = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the live list, so a caller that adds or removes items changes the
    ''' module's shared state directly; the setter swaps in a different list reference.
    ''' </summary>
    Public Property CARTONES_EN_JUEGO() As ArrayList
        Get
            Return aCartones
        End Get

        Set(ByVal value As ArrayList)
            aCartones = value
        End Set
    End Property

    Public Property SERIES_EN_JUEGO() As ArrayList
        Get
            Return aSeries
        End Get

        Set(ByVal value As ArrayList)
            aSeries = value
        End Set
    End Property

    Public Property NOMBRE_SERIE_CREADA() As String
        Get
            Return cNombreSerieGenerada
        End Get

        Set(ByVal value As String)
            cNombreSerieGenerada = value
        End Set
    End Property

    Public Property TIEMPO_PARADO() As Boolean
        Get
            Return bTiempoParado
        End Get

        Set(ByVal value As Boolean)
            bTiempoParado = value
        End Set
    End Property
#End Region

#Region "MIEMBROS PUBLICOS"

    ''' <summary>
    ''' Inserts one row into series that holds only the name; id_serie is not sent, so the new id
    ''' has to be looked up afterwards by name or as the highest id.
    ''' </summary>
    Public Sub GuardarSerieBBDD(ByVal cNombre As String)
        Dim aCampos As New ArrayList
        Dim aValores As New ArrayList
        Dim aTipos As New ArrayList
        Try
            aCampos.Add("nombre_serie")

            aValores.Add(cNombre)

            ' The type entry sits at the same index as its field and value, because the three
            ' lists are matched by position.
            aTipos.Add(Access.Access.TipoDeValores.Cadena)

            ' Guarda los datos necesarios.
            With CONEXION
                .InsertarRegistro(.Conexion, "series", aCampos, aValores, aTipos)
            End With

        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |GuardarSerieBBDD", MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts blank card rows for a series, numbered from nComenzarPorCarton up to nNumeroCartones
    ''' inclusive, so nNumeroCartones is the last card number rather than a count. For example, a
    ''' start of 4 and a last number of 6 inserts cards 4, 5 and 6. A start greater than the last
    ''' number inserts nothing.
    ''' </summary>
    Public Sub GuardarNumeroCartonesSerieCreada(ByVal nId_serie As Integer, ByVal nNumeroCartones As Integer, Optional ByVal nComenzarPorCarton As Integer = 1)
        Dim aCampos As New ArrayList
        Dim aValores As New ArrayList
        Dim aTipos As New ArrayList
        Try
            ' The lists are built once with 29 entries: id_serie at index 0, numero_carton at
            ' index 1 and casilla1 to casilla27 at indexes 2 to 28.
            aCampos.Add("id_serie")
            aCampos.Add("numero_carton")

            aTipos.Add(Access.Access.TipoDeValores.Numérico)
            aTipos.Add(Access.Access.TipoDeValores.Numérico)

            aValores.Add(nId_serie)
            ' Placeholder that the loop below overwrites with each card number.
            aValores.Add(0)

            For i As Integer = 1 To 27
                aCampos.Add("casilla" & i)

                aTipos.Add(Access.Access.TipoDeValores.Numérico)

                aValores.Add(0)
            Next i

            ' The same three lists are reused for every insert, with only the card number and the
            ' cells rewritten. An exception partway through stops the loop, and rows already
            ' inserted remain.
            For i As Integer = nComenzarPorCarton To nNumeroCartones
                aValores(1) = i

                For j As Integer = 1 To 27
                    ' Cell j is at list index j + 1, so j = 1 writes casilla1 at index 2 and j =
                    ' 27 writes casilla27 at index 28.
                    aValores(j + 1) = 0
                Next

                CONEXION.InsertarRegistro(CONEXION.Conexion, "numeros_cartones", aCampos, aValores, aTipos)
            Next
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |GuardarNumeroCartonesSerieCreada", MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Renames a series by matching its old name. Every row whose name equals cNombreAntiguaSerie
    ''' is changed.
    ''' </summary>
    Public Sub ModificarSerieBBDD(ByVal cNombreAntiguaSerie As String, ByVal cNombreNuevaSerie As String)
        Dim aCampos As New ArrayList
        Dim aValores As New ArrayList
        Dim aTipos As New ArrayList
        Try
            aCampos.Add("nombre_serie")
            aValores.Add(cNombreNuevaSerie)
            aTipos.Add(Access.Access.TipoDeValores.Cadena)

            With CONEXION
                ' Single quotes in the old name are doubled so the name stays inside the SQL
                ' string literal of the WHERE clause.
                .ModificarRegistros(.Conexion, "series", aCampos, aValores, aTipos, "nombre_serie='" & Replace(cNombreAntiguaSerie, "'", "''") & "'")
            End With
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ModificarSerieBBDD", MsgBoxStyle.OkOnly, "Error")
        End Try

    End Sub

    Public Sub EliminarCartonesSerie(ByVal id_Serie As Integer, ByVal nNumeroInicialEliminar As Integer)
        ' Se eliminaran los cartones de una serie a partir de un número llamado nNumeroInicialEliminar
        ' por ahora lo hare a partir del último carton para borrar cartones que no deben estar creados.
        Try
            ' The comparison is strictly greater, so passing 10 keeps cards 1 to 10 and removes 11
            ' and higher.
            CONEXION.EliminarRegistros(CONEXION.Conexion, "numeros_cartones", "id_serie=" & id_Serie & " and numero_carton>" & nNumeroInicialEliminar)

        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |EliminarCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads every series that has favourite cards and collects those cards into the module
    ''' properties. Card numbers from different series are added to one flat list without their
    ''' series id, so equal numbers from two series both appear.
    ''' </summary>
    Public Sub CargarCartonesSeriesFavoritasEnPropiedades()
        Dim aSeries As New ArrayList
        Try
            ' Replaces the series list, whereas the card list below is only appended to, so cards
            ' from earlier calls stay in CARTONES_EN_JUEGO.
            SERIES_EN_JUEGO = ObtenerTodasSeriesFavoritas()
            For i As Integer = 0 To SERIES_EN_JUEGO.Count - 1
                CARTONES_EN_JUEGO.AddRange(ObtenerTodosCartonesSeriesFavoritas(SERIES_EN_JUEGO(i)))
            Next i
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |CargarCartonesSeriesFavoritasEnPropiedades", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Public Sub EliminarSerie(ByVal id_serie As Integer)
        ' Se eliminará una serie
        ' En "series", "numeros_cartones" y en "cartones_favoritos"

        Try
            ' The three deletes run one after another; if one raises, the catch is reached and the
            ' deletes after it do not run.
            CONEXION.EliminarRegistros(CONEXION.Conexion, "series", "id_serie=" & id_serie)
            CONEXION.EliminarRegistros(CONEXION.Conexion, "numeros_cartones", "id_serie=" & id_serie)
            CONEXION.EliminarRegistros(CONEXION.Conexion, "cartones_favoritos", "id_serie=" & id_serie)
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |EliminarSerie", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the highest numero_carton as the card count. This equals the count only while cards are
    ''' numbered 1 to n without gaps, as GuardarNumeroCartonesSerieCreada creates them. Returns 0
    ''' when the series has no cards.
    ''' </summary>
    Public Function ObtenerNumeroDeCartonesSerie(ByVal nIdSerie As Integer) As Integer
        ' Si todo va bien y todo sale bien se devuelve el número de cartones que hay creados de una determinada serie.
        Dim nNumero As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            ' With no rows for the series, max over nothing still yields one row, holding NULL.
            resultadoConsulta = CONEXION.Ejecutar_SQL("select max(numero_carton) as Valor from numeros_cartones where id_serie=" & nIdSerie, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                If Not IsDBNull(resultadoConsulta.Item(0)) Then
                    nNumero = resultadoConsulta.Item(0)
                End If

            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        ' Closing after the Try block means the reader is also closed when the read raised an
        ' error.
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return nNumero
    End Function

    ''' <summary>
    ''' Returns True when the query reports at least one row, and False when the reader has no row
    ''' at all, since Return Nothing on a Boolean gives False.
    ''' </summary>
    Public Function ComprobarNombreSerieExiste(ByVal cNombre As String) As Boolean
        ' Se comprueba si la serie existe,
        ' si está en la base de datos porque ya fue creada.
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select nombre_serie from series where nombre_serie='" & Replace(cNombre, "'", "''") & "'", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                ' The reader is closed before CONEXION.NumeroRegistrosDevueltos is read, so the
                ' answer comes from CONEXION's own row count and not from the reader.
                resultadoConsulta.Close()

                If CONEXION.NumeroRegistrosDevueltos > 0 Then
                    Return True
                Else
                    Return False
                End If
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the highest id_serie in series, or 0 when the read fails.
    ''' </summary>
    Public Function ObtenerUltimoNumeroSerieCreada() As Integer
        ' Si todo va bien y todo sale bien se devuelve el Número de la última serie creada.
        Dim nNumero As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select max(id_serie) from series", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                ' On an empty table max yields NULL; converting it to Integer raises, the message
                ' is shown and the function ends with Return Nothing, which is 0.
                nNumero = resultadoConsulta.Item(0)
                resultadoConsulta.Close()
                Return nNumero
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return Nothing
    End Function

    ''' <summary>
    ''' Same as the id overload, but the id comes from ObtenerIdSerie. An unknown name gives id 0,
    ''' so the result is then the highest card number stored under id 0.
    ''' </summary>
    Public Function ObtenerNumeroDeCartonesSerie(ByVal cNombreSerie As String) As Integer
        Dim nNumero As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            ' Aquí se obtiene el número de cartones que se generaron de la serie.
            resultadoConsulta = CONEXION.Ejecutar_SQL("select max(numero_carton) as Valor from numeros_cartones where id_serie=" & ObtenerIdSerie(cNombreSerie), CONEXION.Conexion, True)

            While resultadoConsulta.Read
                If Not IsDBNull(resultadoConsulta.Item(0)) Then
                    nNumero = resultadoConsulta.Item(0)
                End If

            End While
        Catch excepcion As Exception
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()
        Return nNumero
    End Function

    ''' <summary>
    ''' Returns the id of the first row matching the name in the order the database gives, or 0
    ''' (Return Nothing on an Integer) when no series has that name.
    ''' </summary>
    Public Function ObtenerIdSerie(ByVal cNombreSerie As String) As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Try

            resultadoConsulta = CONEXION.Ejecutar_SQL("select id_serie from series where nombre_serie='" & Replace(cNombreSerie, "'", "''") & "'", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                Dim nId As Integer = resultadoConsulta.Item("id_serie")
                resultadoConsulta.Close()
                Return nId
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return Nothing

    End Function

    Public Function ObtenerNombresSeries() As ArrayList
        ' SE obtienen todos los nombres de series
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Dim aNombresSeries As New ArrayList

        Try
            ' No ORDER BY is used, so names come back in whatever order the database returns.
            resultadoConsulta = CONEXION.Ejecutar_SQL("select nombre_serie from series", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                aNombresSeries.Add(resultadoConsulta.Item("nombre_serie").ToString)
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return aNombresSeries
    End Function

    ''' <summary>
    ''' Reads the cell colour from configuracion, stores it in COLOR_CASILLA_BINGO and returns it.
    ''' The declared return type is String, so the integer is converted on return, for example 255
    ''' becomes "255".
    ''' </summary>
    Public Function ColorCasillasBingo() As String
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Dim nColorCasillaBigo As Integer

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select color_casilla_bingo from configuracion", CONEXION.Conexion, True)

            ' If configuracion has several rows, the last one read sets both the property and the
            ' result.
            While resultadoConsulta.Read
                nColorCasillaBigo = resultadoConsulta.Item("color_casilla_bingo")
                COLOR_CASILLA_BINGO = nColorCasillaBigo
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumeroDeCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return nColorCasillaBigo
    End Function

    ''' <summary>
    ''' Only the text "S" counts as True; any other value, including NULL, counts as False. The
    ''' result is also cached in JUGAR_SERIES_PC. When configuracion has no row, the function falls
    ''' through to its end and returns the Boolean default, False, without changing the property.
    ''' </summary>
    Public Function ObtenerJugarSeriesPc() As Boolean
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select jugar_series_pc from configuracion", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                If resultadoConsulta.Item("jugar_series_pc").ToString = "S" Then
                    JUGAR_SERIES_PC = True
                    resultadoConsulta.Close()

                    Return True
                Else
                    JUGAR_SERIES_PC = False
                    resultadoConsulta.Close()

                    Return False
                End If
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerJugarSeriesPc", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

    End Function

    ''' <summary>
    ''' Returns the stored last-played series id, or 0 when configuracion has no row or the read
    ''' fails. With several rows, the last one read wins.
    ''' </summary>
    Public Function UltimoIdSerieJugada() As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Dim nUltimoIdSerieJugada As Integer = 0

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select id_ultima_serie_jugada from configuracion", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                nUltimoIdSerieJugada = resultadoConsulta.Item("id_ultima_serie_jugada")
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerJugarSeriesPc", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return nUltimoIdSerieJugada
    End Function

    Public Function ObtenerTodasSeriesFavoritas() As ArrayList
        Dim resultadoConsulta As OleDbDataReader = Nothing
        Dim aSeriesFavoritas As New ArrayList

        Try
            ' distinct keeps each series once, even when it has many favourite cards.
            resultadoConsulta = CONEXION.Ejecutar_SQL("select distinct id_serie from cartones_favoritos", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                ' Ids are stored as Integer so callers can concatenate them straight into numeric
                ' WHERE clauses.
                aSeriesFavoritas.Add(CInt(resultadoConsulta.Item("id_serie")))
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerTodasSeriesFavoritas", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return aSeriesFavoritas
    End Function

    Public Function ObtenerTodosCartonesSeriesFavoritas(ByVal nId_serie As Integer) As ArrayList
        Dim resultadoConsulta As OleDbDataReader = Nothing
        ' This local list shadows the module field aCartones, so filling it does not touch
        ' CARTONES_EN_JUEGO; the caller decides where the numbers go.
        Dim aCartones As New ArrayList

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select distinct carton from cartones_favoritos where id_serie=" & nId_serie, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                aCartones.Add(CInt(resultadoConsulta.Item("carton")))
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerTodasSeriesFavoritas", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()

        Return aCartones
    End Function

    ''' <summary>
    ''' Same query as ObtenerNumeroDeCartonesSerie: the highest card number of the series, or 0 when
    ''' the series has no cards.
    ''' </summary>
    Public Function UltimoCartonDeSerie(ByVal Id_Serie As Integer) As Integer
        Dim nNumero As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select max(numero_carton) as Valor from numeros_cartones where id_serie=" & Id_Serie, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                If Not IsDBNull(resultadoConsulta.Item(0)) Then
                    nNumero = resultadoConsulta.Item(0)
                End If

            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |UltimoCartonDeSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()
        Return nNumero
    End Function

    ''' <summary>
    ''' With no declared return type, the function returns Object, which holds the name as a String,
    ''' or the empty starting value when no series has that id.
    ''' </summary>
    Public Function ObtenerNombreDeSerie(ByVal id_serie As Integer)
        ' Esta función obtiene el nombre de la serie segun una id_serie que se le pasa.
        Dim cNombreSerie As String = ""
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select nombre_serie from series where id_serie=" & id_serie, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                ' A NULL name is a DBNull value, not Nothing, so this test passes and ToString
                ' turns it into an empty string.
                If Not resultadoConsulta.Item(0) Is Nothing Then
                    cNombreSerie = resultadoConsulta.Item("nombre_serie").ToString
                End If

            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNombreDeSerie", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()
        Return cNombreSerie
    End Function

    ''' <summary>
    ''' Returns the nine cell values of one line of a card as strings, in column order. linea is
    ''' expected to be 1, 2 or 3. A card that does not exist gives an empty list.
    ''' </summary>
    Public Function ObtenerNumerosLineaCarton(ByVal id_serie As Integer, ByVal carton As Integer, ByVal linea As Integer) As ArrayList
        Dim aNumeros As New ArrayList
        Dim aNombreCasillas As New ArrayList
        Dim cNumerosCasillas As String = ""
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            aNombreCasillas = ObtenerNombreCasillasLineaCarton(linea)
            cNumerosCasillas = CadenaCasillas(aNombreCasillas)

            resultadoConsulta = CONEXION.Ejecutar_SQL("select " & cNumerosCasillas & " from numeros_cartones where id_serie=" & id_serie & " and numero_carton=" & carton, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                For i As Integer = 0 To aNombreCasillas.Count - 1
                    ' Columns are read by name, using the same list that built the SELECT, so the
                    ' order of the result follows aNombreCasillas.
                    aNumeros.Add(resultadoConsulta.Item(aNombreCasillas(i).ToString).ToString)
                Next
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |ObtenerNumerosLineaCarton", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()
        Return aNumeros
    End Function

    Private Function ObtenerNombreCasillasLineaCarton(ByVal nLinea As Integer) As ArrayList
        Dim aNombreCasillas As New ArrayList
        Dim nValorCasilla As Integer = nLinea

        For i As Integer = 1 To 9
            aNombreCasillas.Add("casilla" & nValorCasilla)
            nValorCasilla = nValorCasilla + 3
        Next

        Return aNombreCasillas
    End Function

    ''' <summary>
    ''' Joins the names with commas and no trailing comma; {"casilla1","casilla4"} becomes
    ''' "casilla1,casilla4", and an empty list gives "".
    ''' </summary>
    Private Function CadenaCasillas(ByVal aCasillas As ArrayList) As String
        Dim cCadena As String = ""

        For i As Integer = 0 To aCasillas.Count - 1
            cCadena = cCadena & aCasillas(i).ToString

            If i < aCasillas.Count - 1 Then cCadena = cCadena & ","
        Next
        Return cCadena
    End Function

    ''' <summary>
    ''' Gives the same nine cells as ObtenerNumerosLineaCarton, but from fixed column lists, and
    ''' returns the raw values (which can be DBNull) instead of strings.
    ''' </summary>
    Public Function NumerosLineaCarton(ByVal id_serie As Integer, ByVal nCarton As Integer, ByVal nLinea As Integer) As ArrayList
        Dim cConsulta As String = ""
        Dim aNumeros As New ArrayList
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            If nLinea = 1 Then
                cConsulta = "casilla1,casilla4,casilla7,casilla10,casilla13,casilla16,casilla19,casilla22,casilla25"

            ElseIf nLinea = 2 Then
                cConsulta = "casilla2,casilla5,casilla8,casilla11,casilla14,casilla17,casilla20,casilla23,casilla26"

            ElseIf nLinea = 3 Then
                cConsulta = "casilla3,casilla6,casilla9,casilla12,casilla15,casilla18,casilla21,casilla24,casilla27"
            End If


            resultadoConsulta = CONEXION.Ejecutar_SQL("select " & cConsulta & " from numeros_cartones where id_serie=" & id_serie & " and numero_carton=" & nCarton, CONEXION.Conexion, True)

            While resultadoConsulta.Read
                ' Reads by position 0 to 8, which depends on exactly nine columns being listed in
                ' cConsulta.
                For i As Integer = 0 To 8
                    aNumeros.Add(resultadoConsulta.Item(i))
                Next
            End While
            resultadoConsulta.Close()
            Return aNumeros
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |NumeroLineaCarton", MsgBoxStyle.Critical, "Error")
        End Try

        Return aNumeros
    End Function

    ''' <summary>
    ''' Takes CONEXION.NumeroRegistrosDevueltos as the count once any row has been read. With no
    ''' series, the loop never runs and 0 is returned.
    ''' </summary>
    Public Function NumeroSeriesCreadas() As Integer
        Dim nNumero As Integer
        Dim resultadoConsulta As OleDbDataReader = Nothing

        Try
            resultadoConsulta = CONEXION.Ejecutar_SQL("select id_serie from series", CONEXION.Conexion, True)

            While resultadoConsulta.Read
                nNumero = CONEXION.NumeroRegistrosDevueltos
            End While
        Catch excepcion As Exception
            MsgBox(excepcion.Message & " |NumeroSeriesCreadas", MsgBoxStyle.Critical, "Error")
        End Try
        If Not resultadoConsulta Is Nothing Then resultadoConsulta.Close()
        Return nNumero
    End Function

#End Region

End Module
