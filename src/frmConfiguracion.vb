' Settings window for a bingo game that reads the single-row configuracion table into controls,
' and writes them back when the user saves. On load, CargarValores fills all four tabs before the
' tab passed to the constructor is selected. On save, GuardarValores writes each tab with its own
' UPDATE, then refreshes the program's shared variables through helper functions. Stored flags use
' "S"/"N" text, and the cell colour is stored as an ARGB integer.
Imports System.Data.OleDb
Imports System.Drawing.Color

Public Class frmConfiguracion

    ''' <summary>
    ''' The numeric values (tiempos=0, premios=1, cartones=2, otros=3) are used directly as tab
    ''' indices, so the order must match the tab order in tbPestañas.
    ''' </summary>
    Public Enum eTipoPestaña
        tiempos
        premios
        cartones
        otros  'Pestaña con sonido y color de la casilla bingo.
    End Enum

    Private ePestaña As eTipoPestaña

    ''' <summary>
    ''' The chosen tab is only stored here; it is applied in Load after the controls have been
    ''' filled.
    ''' </summary>
    Sub New(ByVal PestañaSeleccionada As eTipoPestaña)
        InitializeComponent()
        ePestaña = PestañaSeleccionada
    End Sub

    Private cNombreColor As String

    Private Sub frmConfiguracion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarValores()
        If ePestaña = eTipoPestaña.tiempos Then
            ' Each branch assigns the enum's integer value as the index, so a member added without
            ' a matching branch leaves the designer's default tab selected.
            Me.tbPestañas.SelectedIndex = ePestaña
        ElseIf ePestaña = eTipoPestaña.premios Then
            Me.tbPestañas.SelectedIndex = ePestaña
        ElseIf ePestaña = eTipoPestaña.cartones Then
            Me.tbPestañas.SelectedIndex = ePestaña
        ElseIf ePestaña = eTipoPestaña.otros Then
            Me.tbPestañas.SelectedIndex = ePestaña
        End If
    End Sub

    ''' <summary>
    ''' After loading this holds the stored ARGB integer as text, but after the colour dialog it
    ''' holds the text from Color.ToString.
    ''' </summary>
    Private Property NOMBRE_COLOR() As String
        Get
            Return cNombreColor
        End Get
        Set(ByVal Value As String)
            cNombreColor = Value
        End Set
    End Property

#Region "CARGAR VALORES"

    ''' <summary>
    ''' Each loader opens and closes its own reader and shows its own errors, so one failing tab
    ''' does not stop the others from loading.
    ''' </summary>
    Private Sub CargarValores()
        CargarTiempos()      'Carga los datos de la pestaña tiempos
        CargarPremios()       'Carga los datos de la pestaña premios
        CargarCartones()       'Carga los datos de la pestaña cartones
        CargarOtros()        'Carga los datos de las otras opciones.
    End Sub

    Private Sub CargarTiempos()
        Dim dr As OleDbDataReader = Nothing
        Try
            dr = CONEXION.Ejecutar_SQL("select tiempo_antes_comienzo,tiempo_entre_bolas from configuracion", CONEXION.Conexion, True)
            While dr.Read
                ' Zero or negative stored times leave the designer's default value. A value
                ' outside the control's Minimum/Maximum raises an exception, and the catch reports
                ' it.
                If CInt(dr("tiempo_antes_comienzo")) > 0 Then
                    Me.nudTiempoAntesSorteo.Value = CInt(dr("tiempo_antes_comienzo"))
                End If
                If CInt(dr("tiempo_entre_bolas")) > 0 Then
                    Me.nudTimepoEntreBolas.Value = CInt(dr("tiempo_entre_bolas"))
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarTiempos", MsgBoxStyle.Critical, "Error")
        End Try
        ' The close is outside the Try, so the reader is released whether reading succeeded or the
        ' catch ran.
        If Not dr Is Nothing Then dr.Close()
    End Sub

    Private Sub CargarPremios()
        Dim dr As OleDbDataReader = Nothing
        Try
            dr = CONEXION.Ejecutar_SQL("select jugar_dinero,dinero_jugado,porcentaje_linea from configuracion", CONEXION.Conexion, True)
            While dr.Read
                ' Any value other than "S", including an empty field, is treated as not playing
                ' for money and disables both money controls.
                If dr("jugar_dinero").ToString = "S" Then
                    Me.cbJugarDinero.Checked = True
                    Me.txtDineroJugado.Enabled = True
                    Me.nudPorcentajeLinea.Enabled = True
                Else
                    Me.cbJugarDinero.Checked = False
                    Me.txtDineroJugado.Enabled = False
                    Me.nudPorcentajeLinea.Enabled = False
                End If
                ' The amount is shown even when the controls are disabled, so turning the box back
                ' on shows the last saved amount.
                Me.txtDineroJugado.Text = dr("dinero_jugado").ToString
                If CInt(dr("porcentaje_linea")) > 0 Then
                    Me.nudPorcentajeLinea.Value = CInt(dr("porcentaje_linea"))
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarPremios", MsgBoxStyle.Critical, "Error")
        End Try
        If Not dr Is Nothing Then dr.Close()
    End Sub

    Private Sub CargarCartones()
        Dim dr As OleDbDataReader = Nothing
        Try
            dr = CONEXION.Ejecutar_SQL("select avisar_premio,jugar_series_pc from configuracion", CONEXION.Conexion, True)
            While dr.Read
                If dr("avisar_premio").ToString = "S" Then
                    Me.cbAvisarPremio.Checked = True
                Else
                    Me.cbAvisarPremio.Checked = False
                End If
                If dr("jugar_series_pc").ToString = "S" Then
                    Me.cbJugarConCartonesPC.Checked = True
                Else
                    Me.cbJugarConCartonesPC.Checked = False
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarCartones", MsgBoxStyle.Critical, "Error")
        End Try
        If Not dr Is Nothing Then dr.Close()
    End Sub

    Private Sub CargarOtros()
        Dim dr As OleDbDataReader = Nothing
        Try
            dr = CONEXION.Ejecutar_SQL("select sonido, color_casilla_bingo from configuracion", CONEXION.Conexion, True)
            While dr.Read
                ' Sound is shown as on only when the stored flag is "S" and the licence type is
                ' premium or ninguna. Otherwise the box is cleared whatever is stored.
                If (TIPO_LICENCIA_PROGRAMA = General.tipo_licencia.premium Or TIPO_LICENCIA_PROGRAMA = General.tipo_licencia.ninguna) And dr("sonido").ToString = "S" Then
                    Me.cbSonido.Checked = True
                Else
                    Me.cbSonido.Checked = False
                End If
                If dr("color_casilla_bingo").ToString <> "" Then
                    ' The column holds Color.ToArgb text. For example, "-65536" becomes opaque red
                    ' through FromArgb, and an empty value keeps the panel's current colour.
                    Me.pColor.BackColor = FromArgb(CInt(dr("color_casilla_bingo")))
                    NOMBRE_COLOR = dr("color_casilla_bingo").ToString
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarOtros", MsgBoxStyle.Critical, "Error")
        End Try
        If Not dr Is Nothing Then dr.Close()
    End Sub

#End Region

#Region "GUARDAR VALORES"

#Region "GENERAL"

    Private Sub GuardarValores()
        GuardarPestañaTiempos()   'Guarda los cambios en la pestaña de tiempos
        GuardarPestañaPremios()   'Guarda los cambios en la pestaña de premios
        GuardarPestañaCartones()  'Guarda los cambios en la pestaña de cartones
        GuardarOtros()  'Guarda los cambios en la otra pestaña.
        ' These assignments run after all four UPDATEs, so the helpers see the values just
        ' written.
        TIEMPO_ANTES_SORTEO = TiempoAntesPartida()   'Actualiza la variable pública.
        TIEMPO_ENTRE_BOLAS = TiempoEntreBolas()      'Actualiza la variable pública.
        SONIDO = EstablecerTieneSonido()             'Actualiza la variable pública.
        If Not ComprobarSiDisponeDeLicencia(TipoFuncion.voz_sorteo, False, 0) Then
            ' Sound can be saved as checked yet stay off for the session when the voz_sorteo
            ' licence check fails.
            SONIDO = False
        End If
        COLOR_CASILLA_BINGO = CInt(ColorCasillasBingo())   'Actualiza la variable pública
        AVISA_PREMIO = AvisarPremioGanado()          'Actualiza la variable pública.
        JUGAR_DINERO = JugarConDinero()              'Actualiza la variable pública.
        ULTIMA_SERIE_JUGADA = UltimoIdSerieJugada()  'Actualiza la variable pública.
        JUGAR_SERIES_PC = ObtenerJugarSeriesPc()     'Actualiza la variable pública.
        DINERO_JUGADO = DineroJugado()               'Actualiza la variable pública.
        PORCENTAJE_PREMIO_LINEA = PorcentajePrimeroLinea()    'Actualiza la variable pública.
        ' Each save method handles its own errors, and the premios early return ends only that
        ' method, so this message appears in every case.
        MsgBox("Los valores se han guardado correctamente.", MsgBoxStyle.Information, "Atención")
    End Sub

    Private Sub GuardarPestañaTiempos()
        Try
            ' NumericUpDown values are Decimal, so they are converted to whole numbers before
            ' being placed in the SQL text.
            CONEXION.Ejecutar_SQL("update configuracion set tiempo_antes_comienzo=" & Convert.ToInt32(Me.nudTiempoAntesSorteo.Value) & ",tiempo_entre_bolas=" & Convert.ToInt32(Me.nudTimepoEntreBolas.Value), CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message & " |GuardarPestañaTiempos", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub GuardarPestañaPremios()
        Try
            Dim jugar_dinero As String
            Dim dinero_jugado As Decimal
            If Me.cbJugarDinero.Checked Then
                jugar_dinero = "S"
                ' With money play on and no amount, the method returns before any UPDATE, so
                ' porcentaje_linea is not saved either.
                If Me.txtDineroJugado.Text = "" Then
                    MsgBox("Por favor, establezca con qué cantidad de dinero desea jugar la partida en la pestaña de premios o desmarque la casilla 'Jugar con dinero'. Los datos de la pestaña Premios no se guardarán.", MsgBoxStyle.Information, "Atención")
                    Return
                End If
            Else
                jugar_dinero = "N"
            End If
            ' With money play off and an empty box, dinero_jugado keeps its default of 0 and 0 is
            ' written.
            If Me.txtDineroJugado.Text <> "" Then
                ' CDec parses using the current culture, for example "12,5" in a Spanish locale
                ' gives 12.5. Text that is not a number throws, and nothing is written for this
                ' tab.
                dinero_jugado = CDec(Me.txtDineroJugado.Text)
            End If
            ' The amount is written with the invariant culture so the SQL always uses a dot, for
            ' example 12.5 rather than 12,5.
            CONEXION.Ejecutar_SQL("update configuracion set jugar_dinero='" & jugar_dinero & "',dinero_jugado=" & dinero_jugado.ToString(Globalization.CultureInfo.InvariantCulture) & ",porcentaje_linea=" & Convert.ToInt32(Me.nudPorcentajeLinea.Value), CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message & " |GuardarPestañaPremios", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub GuardarPestañaCartones()
        Try
            Dim avisar_premio As String
            Dim jugar_series_pc As String
            If Me.cbAvisarPremio.Checked Then
                avisar_premio = "S"
            Else
                avisar_premio = "N"
            End If
            If Me.cbJugarConCartonesPC.Checked Then
                jugar_series_pc = "S"
            Else
                jugar_series_pc = "N"
            End If
            CONEXION.Ejecutar_SQL("update configuracion set avisar_premio='" & avisar_premio & "',jugar_series_pc='" & jugar_series_pc & "'", CONEXION.Conexion, True)
            ' Reloading is triggered only when the saved choice differs from
            ' Series.JUGAR_SERIES_PC. This call runs before GuardarValores assigns
            ' JUGAR_SERIES_PC, so the comparison is made against the value in force before this
            ' save.
            If Me.cbJugarConCartonesPC.Checked <> Series.JUGAR_SERIES_PC Then cbJugarConCartonesPC_CheckedChanged(Me.cbJugarConCartonesPC, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(ex.Message & " |GuardarPestañaCartones", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub GuardarOtros()
        Try
            Dim sonido As String
            If Me.cbSonido.Checked Then
                sonido = "S"
            Else
                sonido = "N"
            End If
            ' The colour is saved as ToArgb text, and CargarOtros reads it back with CInt and
            ' FromArgb.
            CONEXION.Ejecutar_SQL("update configuracion set sonido='" & sonido & "',color_casilla_bingo='" & Me.pColor.BackColor.ToArgb & "'", CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message & " |GuardarPestañaTiempos", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

#End Region

#End Region

#Region "EVENTOS"

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        ' The panel and NOMBRE_COLOR change only when the dialog is accepted; Cancel keeps the
        ' previous colour.
        If Me.cdColor.ShowDialog() = DialogResult.OK Then
            Me.pColor.BackColor = Me.cdColor.Color
            Me.NOMBRE_COLOR = Me.pColor.BackColor.ToString
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Me.GuardarValores()
    End Sub

    ''' <summary>
    ''' Setting Checked during CargarPremios also raises this event, so the enabled state follows
    ''' the stored flag as well as user clicks.
    ''' </summary>
    Private Sub cbJugarDinero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJugarDinero.CheckedChanged
        If Not cbJugarDinero.Checked Then
            txtDineroJugado.Enabled = False
            nudPorcentajeLinea.Enabled = False
        Else
            txtDineroJugado.Enabled = True
            nudPorcentajeLinea.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs when GuardarPestañaCartones saves a value of the box other than the one in force, not
    ''' when the box is loaded or changed without saving, so the series and cards in play change
    ''' only with the saved setting.
    ''' </summary>
    Private Sub cbJugarConCartonesPC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both collections are emptied first. When the box is unchecked they stay empty, and when
        ' it is checked they are refilled from the favourite series.
        SERIES_EN_JUEGO.Clear()
        CARTONES_EN_JUEGO.Clear()
        If cbJugarConCartonesPC.Checked Then
            CargarCartonesSeriesFavoritasEnPropiedades()
        End If
    End Sub

    Private Sub cbSonido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSonido.Click
        ' The check runs on every click, whichever way the box was toggled. When the licence is
        ' missing the box is forced back to unchecked, matching the licence rule used in
        ' CargarOtros and GuardarValores.
        If Not General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.voz_sorteo, True, 0) Then
            Me.cbSonido.Checked = False
            Exit Sub
        End If
    End Sub

#End Region

End Class
