Module General

    Public Enum TipoFuncion
        bolas_sorteo = 0
        imprimir_cartones = 1
        crear_mas_2_cartones = 3
        crear_mas_8_cartones = 4
        voz_sorteo = 5
        generador_cartones = 6
        nueva_serie = 7
        modificar_serie = 8
    End Enum

    Public Enum tipo_licencia
        ninguna = 0
        normal = 1
        premium = 2
    End Enum

    Public Enum TipoPremioEnCarton
        linea = 0
        bingo = 1
    End Enum

    Private oConexion As Access.Access
    Private eLicencia As tipo_licencia
    Private cContraseñaBBDD As String
    Private cLicenciaNormal As String
    Private cLicenciaPremium As String
    Private cDirPrograma As String
    Private cDirSistema As String
    Private cDirTemporal As String
    Private cNombreBBDD As String
    Private cDirImagenBolaVerde As String
    Private cDirImagenBolaRoja As String
    Private cTruco As String

#Region "Propiedades Publicas"

    Public Property NOMBRE_BBDD() As String
        Get
            Return cNombreBBDD
        End Get
        Set(ByVal value As String)
            cNombreBBDD = value
        End Set
    End Property

    Public Property CONTRASEÑA_BBDD() As String
        Get
            Return cContraseñaBBDD
        End Get
        Set(ByVal value As String)
            cContraseñaBBDD = value
        End Set
    End Property
    Public Property TIPO_LICENCIA_PROGRAMA() As tipo_licencia
        Get
            Return eLicencia
        End Get
        Set(ByVal value As tipo_licencia)
            eLicencia = value
        End Set
    End Property

    Public Property LICENCIA_NORMAL() As String
        Get
            Return cLicenciaNormal
        End Get
        Set(ByVal value As String)
            cLicenciaNormal = value
        End Set
    End Property
    Public Property LICENCIA_PREMIUM() As String
        Get
            Return cLicenciaPremium
        End Get
        Set(ByVal value As String)
            cLicenciaPremium = value
        End Set
    End Property

    Public Property DIRECTORIO_PROGRAMA() As String
        Get
            Return cDirPrograma
        End Get
        Set(ByVal value As String)
            cDirPrograma = value
        End Set
    End Property
    Public Property DIRECTORIO_SISTEMA() As String
        Get
            Return cDirSistema
        End Get
        Set(ByVal value As String)
            cDirSistema = value
        End Set
    End Property
    Public Property DIRECTORIO_TEMPORAL() As String
        Get
            Return cDirTemporal
        End Get
        Set(ByVal value As String)
            cDirTemporal = value
        End Set
    End Property

    Public Property DIRECTORIO_IMAGEN_BOLA_VERDE() As String
        Get
            Return cDirImagenBolaVerde
        End Get
        Set(ByVal value As String)
            cDirImagenBolaVerde = value
        End Set
    End Property
    Public Property DIRECTORIO_IMAGEN_BOLA_ROJA() As String
        Get
            Return cDirImagenBolaRoja
        End Get
        Set(ByVal value As String)
            cDirImagenBolaRoja = value
        End Set
    End Property

    Public Property CONEXION() As Access.Access
        Get
            Return oConexion
        End Get
        Set(ByVal value As Access.Access)
            oConexion = value
        End Set
    End Property

    Public Property TRUCO() As String
        Get
            Return cTruco
        End Get
        Set(ByVal value As String)
            cTruco = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Almacena en la base de datos la fecha inicial de uso, la primera, así no se puede manipular la
    ''' fecha del PC y añadir más días, porque no la comprobamos con la del sistema en cada momento, sino con la almacenada en la BBDD
    ''' </summary>
    Public Sub EstablecerFechaInicial()
        Try
            Dim sqlFECHA_INICIAL As OleDb.OleDbDataReader
            sqlFECHA_INICIAL = CONEXION.Ejecutar_SQL("select fecha_uso_primera_vez from datos_generales", _
                                                     CONEXION.Conexion, True)

            ' Only an empty result counts as first use. Any row that is returned leaves the stored
            ' date untouched.
            If CONEXION.NumeroRegistrosDevueltos = 0 Then
                'Aún no exite una fecha almacenada, con lo que significa, que es la primera vez que 
                'se ejecuta el programa, almacenamos esa fecha y ya no la tocamos más
                EscribirFechaInicialBBDD()
            End If
            
        Catch ex As Exception
            ' Errors are shown to the user and swallowed, so startup carries on without a stored
            ' date.
            MsgBox(ex.Message & "|EstablecerFechaInicial", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Se ejecuta sólo la primera vez que se inicializa la BBDD
    ''' </summary>
    Private Sub EscribirFechaInicialBBDD()
        Try
            ' The update has no WHERE clause, so it writes every row of datos_generales. The date
            ' is stored as text in the current culture's short date format, so code that reads it
            ' back must parse it with that same culture.
            CONEXION.Ejecutar_SQL("update datos_generales set fecha_uso_primera_vez='" & DateAndTime.Now.ToShortDateString & "'", _
                                                     CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message & "|EscribirFechaInicialBBDD", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The parameter hides the module field of the same name, so the opened object is not stored in
    ''' CONEXION; the caller assigns CONEXION itself. NOMBRE_BBDD and CONTRASEÑA_BBDD must be set
    ''' before this is called.
    ''' </summary>
    Public Function ConectarBBDD_Access(ByVal oConexion As Access.Access) As Boolean
        If Not oConexion.AbrirConexion(0, NOMBRE_BBDD, CONTRASEÑA_BBDD) Then Return False
        Return True
    End Function

    Public Function ObtenerLicenciaAquirida() As tipo_licencia
        Try
            Dim sqlLic As OleDb.OleDbDataReader

            sqlLic = CONEXION.Ejecutar_SQL("select licencia_adquirida from datos_generales", CONEXION.Conexion, True)
            ' Only the first row can decide the result. A row whose value matches no known key
            ' falls through to the next row.
            While (sqlLic.Read)
                ' A field with no value is read as no licence.
                If sqlLic("licencia_adquirida").ToString = "" Then
                    TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna
                    Return tipo_licencia.ninguna
                ElseIf sqlLic("licencia_adquirida").ToString = LICENCIA_NORMAL Then
                    TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal
                    Return tipo_licencia.normal
                ElseIf sqlLic("licencia_adquirida").ToString = LICENCIA_PREMIUM Then
                    TIPO_LICENCIA_PROGRAMA = tipo_licencia.premium
                    Return tipo_licencia.premium
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |ObtenerLicenciaAquirida", MsgBoxStyle.Critical, "Error")
        End Try
        ' Reached when there are no rows, no row matches, or the query fails. In every one of
        ' these cases the program runs without a licence.
        Return tipo_licencia.ninguna
    End Function

    ''' <summary>
    ''' Cuando se ponga a verdadero el parametro bDevolverMensaje, le indicaremos al usuario cual es el tipo de licencia que le falta
    ''' para poder disfrutar de esa función.
    ''' El parámetro nCartonesParaCrear solo se usa cuando es para crear más de 2 cartones y más de 8, que lo hemos de mirar si no 
    ''' tiene licencia normal o no tiene ninguna.
    ''' </summary>
    Public Function ComprobarSiDisponeDeLicencia(ByVal eFuncion As TipoFuncion, ByVal bDevolverMensaje As Boolean, Optional ByVal nCartonesParaCrear As Integer = 0) As Boolean
        ' Access is allowed unless one of the branches below refuses it. Premium is never refused,
        ' and any TipoFuncion without a branch is always allowed.
        Dim bDisponeLicencia As Boolean = True
        Dim cTipoLicenciaNecesaria As String = ""

        If eFuncion = TipoFuncion.bolas_sorteo Then
            If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Then
                bDisponeLicencia = False
                cTipoLicenciaNecesaria = "Normal o Premium"
                ' The draw is stopped even when bDevolverMensaje is False, so this check has a
                ' side effect on the main form's timer.
                Series.TIEMPO_PARADO = True
                frmPrincipal.tTiempoEntreBolas.Enabled = False
            End If
        ElseIf eFuncion = TipoFuncion.crear_mas_2_cartones Then
            'no crear más de 2 cartones para generar cartones
            Try
                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Then
                    ' Only the no-licence tier is limited here. For example, ninguna with 3 cards
                    ' is refused, while normal with 3 cards passes.
                    If nCartonesParaCrear > 2 Then
                        bDisponeLicencia = False
                        cTipoLicenciaNecesaria = "Normal o Premium"
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message & " |TipoFuncion.crear_mas_2_cartones", MsgBoxStyle.Critical, "Error")
            End Try
        ElseIf eFuncion = TipoFuncion.crear_mas_8_cartones Then
            'no crear más de 8 cartones para generar cartones
            Try
                ' Only the normal tier is limited here, and ninguna is not checked in this branch.
                ' Callers that need both limits must check crear_mas_2_cartones and
                ' crear_mas_8_cartones.
                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal Then
                    If nCartonesParaCrear > 8 Then
                        bDisponeLicencia = False
                        cTipoLicenciaNecesaria = "Premium"
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message & " |TipoFuncion.crear_mas_8_cartones", MsgBoxStyle.Critical, "Error")
            End Try
        ElseIf eFuncion = TipoFuncion.generador_cartones Then
            If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Or _
               TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal Then
                bDisponeLicencia = False
                cTipoLicenciaNecesaria = "Premium"
            End If
        ElseIf eFuncion = TipoFuncion.imprimir_cartones Then
            If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Then
                bDisponeLicencia = False
                cTipoLicenciaNecesaria = "Normal o Premium"
            End If
        ElseIf eFuncion = TipoFuncion.voz_sorteo Then
            'tiene voz en el sorteo?
            If TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal Then
                ' Only the normal tier is refused voice. Ninguna and premium pass this check.
                bDisponeLicencia = False
                cTipoLicenciaNecesaria = "Premium"
            End If
        ElseIf eFuncion = TipoFuncion.nueva_serie Then
            'no crear nuevas series 
            Try
                Dim nNumeroSeriesCreadas As Integer

                nNumeroSeriesCreadas = Series.NumeroSeriesCreadas

                ' Series limits are ninguna at 1 and normal at 2, with premium unlimited. For
                ' example, normal with 2 saved series is refused a third.
                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna And nNumeroSeriesCreadas >= 1 Then
                    'impedimos seguir creando más series porque ya tiene salvada una y no dispone 
                    'de la versión completa del programa.
                    bDisponeLicencia = False
                End If

                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal And nNumeroSeriesCreadas >= 2 Then
                    'impedimos seguir creando más series porque ya tiene salvadas las dos permitidas y 
                    'no dispone de la versión completa del programa.
                    bDisponeLicencia = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message & " |TipoFuncion.nueva_serie", MsgBoxStyle.Critical, "Error")
            End Try
        ElseIf eFuncion = TipoFuncion.modificar_serie Then
            'no modificar series 
            Try
                Dim nNumeroSeriesCreadas As Integer

                nNumeroSeriesCreadas = Series.NumeroSeriesCreadas

                ' The same limits as nueva_serie apply, counted on series already saved.
                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna And nNumeroSeriesCreadas >= 1 Then
                    'impedimos seguir creando más series porque ya tiene salvada una y no dispone 
                    'de la versión completa del programa.
                    bDisponeLicencia = False
                End If

                If TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal And nNumeroSeriesCreadas >= 2 Then
                    'impedimos seguir creando más series porque ya tiene salvadas las dos permitidas y 
                    'no dispone de la versión completa del programa.
                    bDisponeLicencia = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message & " |TipoFuncion.nueva_serie", MsgBoxStyle.Critical, "Error")
            End Try
        End If

        ' The message is shown only when asked for and access is refused. The return value is the
        ' same either way.
        If bDevolverMensaje And Not bDisponeLicencia Then
            If eFuncion = TipoFuncion.bolas_sorteo Then
                MsgBox("Sin Licencia no se sortearán más de 45 bolas. " & _
                       "Para obtener más información de cómo adquirirla, pulse en el botón Acerca de de la pantalla principal o visite: www.vendor.example", _
                       MsgBoxStyle.Information, "Atención")
            ElseIf eFuncion = TipoFuncion.nueva_serie Then
                ' This branch gets its own text because nueva_serie never sets
                ' cTipoLicenciaNecesaria.
                MsgBox("Con la licencia actual no puede crear más cartones. " & _
                       "Para obtener más información de cómo adquirirla, pulse en el botón Acerca de de la pantalla principal o visite: www.vendor.example", _
                       MsgBoxStyle.Information, "Atención")
            Else
                MsgBox("Esta opción sólo está disponible con la licencia " & cTipoLicenciaNecesaria & " adquirida. " & _
                       "Para obtener más información de cómo adquirirla, pulse en el botón Acerca de de la pantalla principal o visite: www.vendor.example", _
                       MsgBoxStyle.Information, "Atención")
            End If
            Return bDisponeLicencia
        Else
            Return bDisponeLicencia
        End If
    End Function

    ''' <summary>
    ''' Order matters: CONEXION must be set before any query, and the licence must be loaded before
    ''' the voice check, which reads TIPO_LICENCIA_PROGRAMA.
    ''' </summary>
    Public Sub CargarValoresConfiguracion()
        'Configuración de la conexión  
        CONEXION = oConexion

        'obtenemos el tipo de licencia que ha adquirido
        TIPO_LICENCIA_PROGRAMA = ObtenerLicenciaAquirida()

        'Tiempo antes de la partida
        Sorteo.TIEMPO_ANTES_SORTEO = Sorteo.TiempoAntesPartida

        'Tiempo entre bolas
        Sorteo.TIEMPO_ENTRE_BOLAS = Sorteo.TiempoEntreBolas

        'Si tiene sonido el juego
        Sorteo.SONIDO = Sorteo.EstablecerTieneSonido()
        'vemos si puede tener voz
        If General.ComprobarSiDisponeDeLicencia(TipoFuncion.voz_sorteo, False) = False Then
            'no dispone de la voz en el sorteo
            Sorteo.SONIDO = False
        End If

        'buscamos el color de las casillas del bingo
        Series.COLOR_CASILLA_BINGO = CInt(Series.ColorCasillasBingo())

        'Avisar al jugador que se ha ganado el premio
        Sorteo.AVISA_PREMIO = Sorteo.AvisarPremioGanado()

        'Jugar con dinero?
        Sorteo.JUGAR_DINERO = Sorteo.JugarConDinero()

        'UltimaSerieJugada
        Series.ULTIMA_SERIE_JUGADA = Series.UltimoIdSerieJugada

        'Jugar series del PC?
        Series.JUGAR_SERIES_PC = Series.ObtenerJugarSeriesPc

        'Dinero a jugar
        Sorteo.DINERO_JUGADO = Sorteo.DineroJugado()
        Sorteo.PORCENTAJE_PREMIO_LINEA = Sorteo.PorcentajePrimeroLinea

        'Cargar datos de la serie favorita
        Series.CargarCartonesSeriesFavoritasEnPropiedades()
    End Sub

    ''' <summary>
    ''' Returns digits, backspace (8) and Enter (13) unchanged and anything else as 0. For example
    ''' "7" gives 55 and "a" gives 0.
    ''' </summary>
    Public Function SoloNumeros(ByVal Keyascii As Short) As Short
        If InStr("1234567890", Chr(Keyascii)) = 0 Then
            SoloNumeros = 0
        Else
            SoloNumeros = Keyascii
        End If

        Select Case Keyascii
            Case 8 'retroceso
                SoloNumeros = Keyascii
            Case 13 'retorno de carro
                SoloNumeros = Keyascii
        End Select
        Exit Function
    End Function

End Module
