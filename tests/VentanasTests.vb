''' <summary>
''' Tests for the secondary windows opened from frmPrincipal: configuration, choosing the cards in
''' play, manual card checking, the license form and the information buttons. Each test prepares the
''' database, opens the main form, clicks a button, and uses Mensajes with a callback to work the
''' window that opens while collecting the message texts shown. The effects are then checked in the
''' static Sorteo and Series fields and, where something is stored, in the database tables through
''' CONEXION.
''' </summary>
Public Class ConfiguracionTests

    <Fact>
    Public Sub Los_valores_guardados_quedan_en_vigor_y_en_la_base_de_datos()
        PrepararBBDD()
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        Dim aTextos = Mensajes(Sub() oPrincipal.btnConfiguracion.PerformClick(), cPantalla:="frmConfiguracion", oEnPantalla:=
            Sub(f)
                Dim oConfiguracion = CType(f, frmConfiguracion)
                Assert.Equal(0, oConfiguracion.tbPestañas.SelectedIndex)
                ' A fresh database starts on the first tab with a gap of 5 between balls.
                Assert.Equal(5D, oConfiguracion.nudTimepoEntreBolas.Value)
                oConfiguracion.nudTiempoAntesSorteo.Value = 3
                oConfiguracion.nudTimepoEntreBolas.Value = 7
                oConfiguracion.cbJugarDinero.Checked = True
                oConfiguracion.txtDineroJugado.Text = "50"
                oConfiguracion.nudPorcentajeLinea.Value = 25
                oConfiguracion.cbAvisarPremio.Checked = True
                oConfiguracion.cbSonido.Checked = False
                oConfiguracion.pColor.BackColor = Color.Orange
                ' Saving and then closing gives exactly one confirmation message, after which
                ' every value is in force in the static fields.
                oConfiguracion.btnGuardar.PerformClick()
                oConfiguracion.btnCerrar.PerformClick()
            End Sub)

        Assert.Contains("guardado correctamente", aTextos.Single)
        Assert.Equal(3, Sorteo.TIEMPO_ANTES_SORTEO)
        Assert.Equal(7, Sorteo.TIEMPO_ENTRE_BOLAS)
        Assert.True(Sorteo.JUGAR_DINERO)
        Assert.Equal(50D, Sorteo.DINERO_JUGADO)
        Assert.Equal(25, Sorteo.PORCENTAJE_PREMIO_LINEA)
        Assert.True(Sorteo.AVISA_PREMIO)
        Assert.False(Sorteo.SONIDO)
        ' The chosen colour is stored as its ARGB integer.
        Assert.Equal(Color.Orange.ToArgb, Series.COLOR_CASILLA_BINGO)
        Assert.Equal(7, Sorteo.TiempoEntreBolas())
    End Sub

    <Fact>
    Public Sub Jugar_con_dinero_sin_cantidad_no_guarda_los_premios_y_sin_voz_no_hay_sonido()
        PrepararBBDD(tipo_licencia.normal)
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        ' btnDinero opens the same configuration form, but on tab 1.
        Dim aTextos = Mensajes(Sub() oPrincipal.btnDinero.PerformClick(), cPantalla:="frmConfiguracion", oEnPantalla:=
            Sub(f)
                Dim oConfiguracion = CType(f, frmConfiguracion)
                Assert.Equal(1, oConfiguracion.tbPestañas.SelectedIndex)
                oConfiguracion.cbJugarDinero.Checked = True
                oConfiguracion.txtDineroJugado.Text = ""
                oConfiguracion.nudPorcentajeLinea.Value = 40
                oConfiguracion.cbSonido.Checked = False
                ' Clicking the sound box through Pulsar leaves it unchecked under this setup.
                Pulsar(oConfiguracion.cbSonido)
                Assert.False(oConfiguracion.cbSonido.Checked)
                oConfiguracion.btnGuardar.PerformClick()
                oConfiguracion.btnCerrar.PerformClick()
            End Sub)

        ' Under a normal license, the premium message comes first and the missing-amount message
        ' second; money play stays off, and the line share keeps its earlier 30 instead of the 40
        ' entered.
        Assert.Contains("licencia Premium", aTextos(0))
        Assert.Contains("con qué cantidad de dinero", aTextos(1))
        Assert.False(Sorteo.JUGAR_DINERO)
        Assert.Equal(30, Sorteo.PORCENTAJE_PREMIO_LINEA)
        Assert.False(Sorteo.SONIDO)
    End Sub

    <Fact>
    Public Sub El_sonido_guardado_apagado_sigue_apagado_al_cargar_la_configuracion_como_al_arrancar()
        PrepararBBDD()
        Assert.True(Sorteo.SONIDO)
        ' Turning sound off directly in the table checks that CargarValoresConfiguracion reads the
        ' stored value instead of keeping the default of on.
        CONEXION.Ejecutar_SQL("update configuracion set sonido='N'", CONEXION.Conexion, True)
        CargarValoresConfiguracion()
        Assert.False(Sorteo.SONIDO)
    End Sub

End Class

Public Class CartonesEnJuegoTests

    <Fact>
    Public Sub Los_cartones_marcados_se_guardan_vuelven_al_abrir_y_son_los_que_juegan()
        PrepararBBDD()
        Series.GuardarSerieBBDD("Sala")
        Series.GuardarNumeroCartonesSerieCreada(Series.ObtenerIdSerie("Sala"), 3)
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        Mensajes(Sub() oPrincipal.btnCartonesSerie.PerformClick(), cPantalla:="frmSeleccioneCartonesJuego", oEnPantalla:=
            Sub(f)
                Dim oSeleccion = CType(f, frmSeleccioneCartonesJuego)
                Assert.Equal(3, oSeleccion.clbCartones.Items.Count)
                ' Pressing btnMarcar twice still leaves all three cards checked; unchecking the
                ' first then leaves cards 2 and 3, as the stored rows below show.
                oSeleccion.btnMarcar.PerformClick()
                oSeleccion.btnMarcar.PerformClick()
                oSeleccion.clbCartones.SelectedIndex = 0
                ' Como la barra espaciadora: cambia la marca del cartón seleccionado.
                oSeleccion.clbCartones.SetItemChecked(0, False)
                oSeleccion.clbCartones.SelectedIndex = 1
                oSeleccion.cbAvisarPremio.Checked = True
                oSeleccion.btnCerrar.PerformClick()
            End Sub)

        CONEXION.Ejecutar_SQL("select carton from cartones_favoritos", CONEXION.Conexion, True)
        ' Only the checked cards are stored as favourites, one row each, and they become
        ' CARTONES_EN_JUEGO.
        Assert.Equal(2, CONEXION.NumeroRegistrosDevueltos)
        Assert.Equal({2, 3}, Series.ObtenerTodosCartonesSeriesFavoritas(Series.ObtenerIdSerie("Sala")).Cast(Of Integer).OrderBy(Function(n) n).ToArray)
        Assert.Equal({2, 3}, Series.CARTONES_EN_JUEGO.Cast(Of Integer).OrderBy(Function(n) n).ToArray)
        Assert.True(Sorteo.AVISA_PREMIO)

        Mensajes(Sub() oPrincipal.btnCartonesSerie.PerformClick(), cPantalla:="frmSeleccioneCartonesJuego", oEnPantalla:=
            Sub(f)
                Dim oSeleccion = CType(f, frmSeleccioneCartonesJuego)
                ' When the form is opened again, it restores the saved checks as zero-based
                ' indices 1 and 2 (cards 2 and 3) and keeps the warning option.
                Assert.Equal({1, 2}, oSeleccion.clbCartones.CheckedIndices.Cast(Of Integer).ToArray)
                Assert.True(oSeleccion.cbAvisarPremio.Checked)
                oSeleccion.btnDesmarcar.PerformClick()
                oSeleccion.btnCerrar.PerformClick()
            End Sub)
        ' Clearing every check and closing empties the cards in play.
        Assert.Empty(Series.CARTONES_EN_JUEGO)
    End Sub

End Class

Public Class ComprobacionManualTests

    <Fact>
    Public Sub Lista_los_cartones_con_bingo_y_con_linea_de_las_bolas_ya_sorteadas_y_si_no_hay_premio_lo_dice()
        PrepararBBDD()
        Series.GuardarSerieBBDD("Sala")
        Dim nSerie As Integer = Series.ObtenerIdSerie("Sala")
        Series.GuardarNumeroCartonesSerieCreada(nSerie, 3)
        EscribirCarton(nSerie, 1, CartonDePrueba())
        EscribirCarton(nSerie, 2, CartonDePrueba())
        ' Card 3 has each non-blank number shifted by 4, so it does not share the drawn numbers of
        ' cards 1 and 2.
        EscribirCarton(nSerie, 3, CartonDePrueba().Select(Function(n) If(n = 0, 0, n + 4)).ToArray)
        Sorteo.BOLAS_EN_VERDE.Clear()
        ' Every number of the test card except 83 counts as drawn, so cards 1 and 2 have no bingo
        ' but each completes two lines, which is why each is listed twice.
        Sorteo.BOLAS_EN_VERDE.AddRange(CartonDePrueba().Where(Function(n) n <> 0 And n <> 83).ToArray)
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        Dim cResultado As String = ""
        Dim aTextos = Mensajes(Sub() oPrincipal.btnComprobacionManual.PerformClick(), cPantalla:="frmComprobacionManualCarton", oEnPantalla:=
            Sub(f)
                Dim oComprobacion = CType(f, frmComprobacionManualCarton)
                oComprobacion.btnComprobarEnSerie.PerformClick()
                Assert.True(oComprobacion.pPanel.Visible)
                Assert.Equal("", oComprobacion.txtBingo.Text)
                cResultado = oComprobacion.txtLineas.Text
                oComprobacion.btnCerrarPanel.PerformClick()
                ' Checking only card 3 by hand finds no prize, so a message appears and the
                ' results panel stays hidden.
                oComprobacion.clbCartones.SetItemChecked(2, True)
                oComprobacion.btnComprobarCarton.PerformClick()
                Assert.False(oComprobacion.pPanel.Visible)
                oComprobacion.btnCerrar.PerformClick()
            End Sub)

        Assert.Contains("líneas en el actual sorteo:" & vbCrLf & vbCrLf & "Cartón Nº1" & vbCrLf & "Cartón Nº1" & vbCrLf & "Cartón Nº2" & vbCrLf & "Cartón Nº2" & vbCrLf, cResultado)
        Assert.DoesNotContain("Nº3", cResultado)
        Assert.Contains("No hay ningún premio", aTextos.Single)
    End Sub

    <Fact>
    Public Sub Sin_series_o_sin_cartones_marcados_lo_dice()
        PrepararBBDD()
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        Dim aTextos = Mensajes(Sub() oPrincipal.btnComprobacionManual.PerformClick(), cPantalla:="frmComprobacionManualCarton", oEnPantalla:=
            Sub(f)
                Dim oComprobacion = CType(f, frmComprobacionManualCarton)
                oComprobacion.btnComprobarEnSerie.PerformClick()
                Series.GuardarSerieBBDD("Sala")
                Series.GuardarNumeroCartonesSerieCreada(Series.ObtenerIdSerie("Sala"), 2)
                ' The series is saved after the form opened, so it is added to lbSeries directly
                ' before being selected.
                oComprobacion.lbSeries.Items.Add("Sala")
                oComprobacion.lbSeries.SelectedIndex = 0
                oComprobacion.btnComprobarCarton.PerformClick()
                oComprobacion.btnCerrar.PerformClick()
            End Sub)

        ' The first message comes from checking with no series at all; the second comes from
        ' checking a series with no cards selected.
        Assert.Contains("No hay ninguna serie", aTextos(0))
        Assert.Contains("Seleccione los catones", aTextos(1))
    End Sub

End Class

Public Class OtrosBotonesTests

    <Fact>
    Public Sub La_licencia_desde_la_pantalla_principal_al_no_registrar_se_cierra_sola()
        PrepararBBDD()
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        oPrincipal.btnEstablecerLicencia.PerformClick()
        ' The license form is looked up among the open forms, because the click does not return
        ' it.
        Dim oLicencia = CType(Abierta("frmLicencia"), frmLicencia)
        Mensajes(Sub() oLicencia.btnNoRegistrar.PerformClick())

        Assert.True(oLicencia.IsDisposed)
        Assert.False(oPrincipal.IsDisposed)
        ' Declining registration closes only the license form, and exactly one main form stays
        ' open.
        Assert.Single(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "frmPrincipal"))
    End Sub

    <Fact>
    Public Sub Las_paginas_web_se_piden_al_sistema_y_acerca_de_dice_nombre_version_y_direccion()
        PrepararBBDD()
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        ' Both web buttons ask the system to open a page, and the test expects that request to
        ' surface as a Win32Exception.
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() oPrincipal.btnLicencia.PerformClick())
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() oPrincipal.btnAyuda.PerformClick())
        ' The about box produces a single message, and its text is checked for the name and the
        ' address.
        Dim cAcercaDe As String = Mensajes(Sub() oPrincipal.btnAcercaDe.PerformClick()).Single

        Assert.Contains("Pc Bingo versión 1.0.0", cAcercaDe)
        Assert.Contains("www.vendor.example", cAcercaDe)
    End Sub

End Class
