''' <summary>
''' Tests of startup, licensing, the main screen and the database layer. Each test starts from
''' PrepararBBDD's fresh copy of bg.mdb in a new folder. Forms are opened and driven through their
''' controls, every MsgBox text is captured and answered by Mensajes, and Esperar pumps window
''' events until a form appears. Results are checked on the forms and through the shared globals the
''' program reads and writes, such as CONEXION, TIPO_LICENCIA_PROGRAMA and the Sorteo values.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub Arranque_sin_licencia_abre_la_licencia_con_la_publicidad()
        PrepararBBDD()
        ' Sound is turned off in the prepared database before the copy below is made, so the file
        ' that startup opens carries the change and Sorteo.SONIDO is expected to come back False.
        CONEXION.Ejecutar_SQL("update configuracion set sonido='N'", CONEXION.Conexion, True)
        ' frmBienvenida abre bg.mdb en la carpeta del programa que corre las pruebas: una copia nueva
        ' que se borra al terminar.
        Dim cBBDD As String = IO.Path.Combine(Application.StartupPath, "bg.mdb")
        ' The copy is taken after the update above; copying first would leave the file startup
        ' reads with its original sound setting.
        IO.File.Copy(IO.Path.Combine(DIRECTORIO_PROGRAMA, "bg.mdb"), cBBDD, True)
        ' Setting zero here means the check for 5 at the end can only pass if startup set the
        ' value again.
        Sorteo.TIEMPO_ENTRE_BOLAS = 0
        Dim oBienvenida As frmBienvenida
        Try
            oBienvenida = New frmBienvenida
            oBienvenida.Show()
            ' Esperar pumps events for up to 20 seconds, and the splash screen must finish and
            ' open frmLicencia within that time.
            Assert.True(Esperar(Function() Abierta("frmLicencia") IsNot Nothing))
        Finally
            ' This runs whatever the wait's outcome, and the connection is closed before the
            ' copied file is deleted.
            CONEXION.Conexion.Close()
            IO.File.Delete(cBBDD)
        End Try
        ' The advert must open alongside the license form, and the splash must have closed itself
        ' once its bar reached 5000.
        Assert.NotNull(Abierta("frmPublicidad"))
        Assert.True(oBienvenida.IsDisposed)
        Assert.Equal(5000, oBienvenida.pgBarra.Value)
        Assert.Equal(5, Sorteo.TIEMPO_ENTRE_BOLAS)
        ' Startup over an unregistered database leaves no license in force.
        Assert.Equal(tipo_licencia.ninguna, TIPO_LICENCIA_PROGRAMA)
        Assert.False(Sorteo.SONIDO)
    End Sub

End Class

Public Class LicenciaTests

    <Fact>
    Public Sub Registrar_con_el_recuadro_vacio_o_una_clave_erronea_lo_dice_y_no_da_licencia()
        PrepararBBDD()
        Dim oLicencia As New frmLicencia
        oLicencia.Show()
        oLicencia.rbLicenciaUsuario.Checked = True

        oLicencia.txtSingle.Text = ""
        ' Single fails unless the click showed exactly one message box.
        Assert.Contains("No hay ningúna licencia", Mensajes(Sub() oLicencia.btnRegistrar.PerformClick()).Single)
        oLicencia.txtSingle.Text = "ABCDEFGHI"
        ' A key that is not valid gets its own message, not the one for an empty box.
        Assert.Contains("incorrecta", Mensajes(Sub() oLicencia.btnRegistrar.PerformClick()).Single)

        Assert.Equal(tipo_licencia.ninguna, TIPO_LICENCIA_PROGRAMA)
        ' Neither the license in memory nor the one the program reads back as acquired changes,
        ' and the form stays open for another try.
        Assert.Equal(tipo_licencia.ninguna, ObtenerLicenciaAquirida())
        Assert.False(oLicencia.IsDisposed)
    End Sub

    <Fact>
    Public Sub No_registrar_avisa_del_uso_limitado_y_abre_la_pantalla_principal()
        PrepararBBDD()
        Dim oLicencia As New frmLicencia
        oLicencia.Show()

        Assert.Contains("características limitadas", Mensajes(Sub() oLicencia.btnNoRegistrar.PerformClick()).Single)

        ' Declining registration opens the main screen and disposes of the license form.
        Assert.NotNull(Abierta("frmPrincipal"))
        Assert.True(oLicencia.IsDisposed)
    End Sub

    <Fact>
    Public Sub Cada_licencia_limita_sus_funciones()
        PrepararBBDD(tipo_licencia.normal)
        Series.GuardarSerieBBDD("Una")

        ' With a Normal license, eight cards pass the check for more than 2, nine fail the check
        ' for more than 8, printing is allowed, and the generator and the draw voice are not.
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.crear_mas_2_cartones, False, 8))
        Assert.False(ComprobarSiDisponeDeLicencia(TipoFuncion.crear_mas_8_cartones, False, 9))
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.imprimir_cartones, False))
        Assert.False(ComprobarSiDisponeDeLicencia(TipoFuncion.generador_cartones, False))
        Assert.False(ComprobarSiDisponeDeLicencia(TipoFuncion.voz_sorteo, False))
        ' With one series saved a new one is still allowed; once the second is saved it is not.
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.nueva_serie, False))
        Series.GuardarSerieBBDD("Dos")
        Assert.False(ComprobarSiDisponeDeLicencia(TipoFuncion.nueva_serie, False))

        TIPO_LICENCIA_PROGRAMA = tipo_licencia.premium
        ' Premium allows 90 cards and the generator, and it still allows a new series with two
        ' saved.
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.crear_mas_8_cartones, False, 90))
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.generador_cartones, False))
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.nueva_serie, False))

        TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna
        ' With no license printing is refused, while the draw voice is allowed.
        Assert.False(ComprobarSiDisponeDeLicencia(TipoFuncion.imprimir_cartones, False))
        Assert.True(ComprobarSiDisponeDeLicencia(TipoFuncion.voz_sorteo, False))
    End Sub

End Class

Public Class PrincipalTests

    <Fact>
    Public Sub La_pantalla_principal_abre_con_las_90_bolas_en_rojo_y_ninguna_sorteada()
        PrepararBBDD()
        Dim oPrincipal As New frmPrincipal
        oPrincipal.Show()

        For nBola As Integer = 1 To 90
            ' Each ball label is looked up by name, lblBola1 to lblBola90, inside panelBolas.
            Assert.Equal(Color.Red, CType(oPrincipal.panelBolas.Controls("lblBola" & nBola), Label).BackColor)
        Next
        Assert.Equal(0, Sorteo.BOLAS_EXTRAIDAS)
        Assert.Equal("", oPrincipal.lblBolasExtraidas.Text)
        Assert.True(oPrincipal.pcSorteando.Visible)
    End Sub

End Class

Public Class BaseDeDatosTests

    <Fact>
    Public Sub Sin_el_fichero_bg_mdb_no_se_conecta()
        PrepararBBDD()
        ' The connection is built to fail on a missing file, and AbrirConexion turns that failure
        ' into False.
        IO.File.Delete(IO.Path.Combine(DIRECTORIO_PROGRAMA, "bg.mdb"))

        Assert.False(ConectarBBDD_Access(New Access.Access))
    End Sub

    <Fact>
    Public Sub Las_series_se_guardan_con_sus_valores_y_se_cuentan_por_filas_devueltas()
        PrepararBBDD()
        Assert.Equal(0, Series.NumeroSeriesCreadas)

        ' A name holding an apostrophe checks that saving, lookup by name, renaming and deleting
        ' still work when the value contains a quote character.
        Series.GuardarSerieBBDD("La d'Ana")
        Series.GuardarSerieBBDD("Otra")
        ' Three card rows are stored for the first series, and reading the count back by name must
        ' give the same 3.
        Series.GuardarNumeroCartonesSerieCreada(Series.ObtenerIdSerie("La d'Ana"), 3)

        Assert.Equal(2, Series.NumeroSeriesCreadas)
        Assert.Equal(3, Series.ObtenerNumeroDeCartonesSerie("La d'Ana"))
        Series.ModificarSerieBBDD("La d'Ana", "Nueva")
        Assert.Equal("Nueva", Series.ObtenerNombreDeSerie(Series.ObtenerIdSerie("Nueva")))
        ' Deleting by id leaves only the other series.
        Series.EliminarSerie(Series.ObtenerIdSerie("Nueva"))
        Assert.Equal(1, Series.NumeroSeriesCreadas)
    End Sub

    <Fact>
    Public Sub Una_serie_sin_cartones_tiene_0_cartones_sin_mensaje_de_error()
        PrepararBBDD()
        Series.GuardarSerieBBDD("Vacía")
        Dim nSerie As Integer = Series.ObtenerIdSerie("Vacía")

        ' The asserts run inside the action so that any message either query shows is captured;
        ' the empty list proves a series with no cards reads as 0 without an error message.
        Assert.Empty(Mensajes(Sub()
                                  Assert.Equal(0, Series.ObtenerNumeroDeCartonesSerie(nSerie))
                                  Assert.Equal(0, Series.UltimoCartonDeSerie(nSerie))
                              End Sub))
    End Sub

End Class
