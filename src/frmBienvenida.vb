' A splash screen that prepares the application before any other window opens. The constructor
' fills global paths, opens the Access database and ends the program if that fails, then copies
' saved settings and the licence type into shared globals. Once shown, one timer fades the form in
' and a second fills a progress bar. When the bar is full, the form opens the next windows and
' closes itself.
Imports Access

Public NotInheritable Class frmBienvenida
    Dim cOpacidad As Double
    Dim oConexion As Access.Access = New Access.Access

    Public Sub New()
        InitializeComponent()
        CargarValoresGenerales()
        ' The connection must be open here because CargarValoresConfiguracion hands oConexion to
        ' the shared CONEXION before reading settings; End stops the whole program at once, so
        ' nothing after it runs.
        If Not ConectarBBDD_Access(oConexion) Then
            MsgBox("Error al conectar a la base de datos. Puede que falte el fichero. La aplicación se cerrará.", MsgBoxStyle.Critical, "Error")
            End
        End If
        CargarValoresConfiguracion()
        ObtenerLicenciaAquirida()
        EstablecerFechaInicial()
    End Sub

    ''' <summary>
    ''' Opacity starts at 0 in the designer, so the fade begins when the form is first shown or
    ''' activated (Mono raises no Activated where no window manager gives the focus).
    ''' </summary>
    Private Sub frmBienvenida_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        tmBienvenida.Enabled = True
    End Sub

    Private Sub CargarValoresGenerales()
        CONTRASEÑA_BBDD = "<DB_PASSWORD>"
        NOMBRE_BBDD = "bg.mdb"
        LICENCIA_NORMAL = "<LICENSE_KEY_NORMAL>"
        LICENCIA_PREMIUM = "<LICENSE_KEY_PREMIUM>"
        DIRECTORIO_PROGRAMA = Application.StartupPath().ToString
        DIRECTORIO_SISTEMA = Environment.SystemDirectory
        DIRECTORIO_TEMPORAL = My.Computer.FileSystem.SpecialDirectories.Temp
        ' Both ball images are looked for beside the executable, not in the working directory.
        DIRECTORIO_IMAGEN_BOLA_VERDE = IO.Path.Combine(DIRECTORIO_PROGRAMA, "bola_verde.jpg")
        DIRECTORIO_IMAGEN_BOLA_ROJA = IO.Path.Combine(DIRECTORIO_PROGRAMA, "bola_roja.jpg")
    End Sub


    Private Sub CargarValoresConfiguracion()
        'Asignamos variables
        CONEXION = oConexion
        TIPO_LICENCIA_PROGRAMA = ObtenerLicenciaAquirida()
        TIEMPO_ANTES_SORTEO = TiempoAntesPartida()
        TIEMPO_ENTRE_BOLAS = TiempoEntreBolas()
        SONIDO = EstablecerTieneSonido()

        ' The saved sound setting is kept, but forced off when the voz_sorteo licence check fails.
        If Not ComprobarSiDisponeDeLicencia(TipoFuncion.voz_sorteo, False, 0) Then
            SONIDO = False
        End If

        COLOR_CASILLA_BINGO = CInt(ColorCasillasBingo())
        AVISA_PREMIO = AvisarPremioGanado()
        JUGAR_DINERO = JugarConDinero()
        ULTIMA_SERIE_JUGADA = UltimoIdSerieJugada()
        JUGAR_SERIES_PC = ObtenerJugarSeriesPc()
        DINERO_JUGADO = DineroJugado()
        PORCENTAJE_PREMIO_LINEA = PorcentajePrimeroLinea()
        CargarCartonesSeriesFavoritasEnPropiedades()
    End Sub

    Private Sub tmBienvenida_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmBienvenida.Tick
        ' Opacity climbs by 0.1 per tick; ten additions of 0.1 as Double give 0.9999999999999999,
        ' so the check below passes on the eleventh tick.
        cOpacidad = cOpacidad + 0.1
        Opacity = cOpacidad

        If cOpacidad >= 1 Then
            tmBienvenida.Enabled = False
            ' The progress-bar timer starts only once the fade is complete, so the two phases
            ' never overlap.
            tmDuracionPantalla.Enabled = True
        End If

    End Sub

    Private Sub tmDuracionPantalla_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmDuracionPantalla.Tick
        If FinalizarPantalla() Then
            tmDuracionPantalla.Enabled = False
            ' Without a licence the user sees the licence and advertising windows instead of the
            ' main one.
            If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Then
                Dim oLicencia As frmLicencia = New frmLicencia
                Dim oPublicidad As frmPublicidad = New frmPublicidad
                oLicencia.Show()
                oPublicidad.Show()
            Else
                Dim oPrincipal As frmPrincipal = My.Forms.frmPrincipal
                oPrincipal.Show()
            End If
            Me.Close()
        End If
    End Sub


    Private Function FinalizarPantalla()
        ' Starting from 0 and adding 100 per tick, the bar reaches 5000 after 50 ticks, and True
        ' is returned on the 51st.
        If pgBarra.Value >= 5000 Then Return True
        pgBarra.Value = pgBarra.Value + 100
        Return False
    End Function

End Class
