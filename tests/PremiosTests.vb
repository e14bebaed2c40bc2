''' <summary>
''' Tests for prize handling in a running draw: how line and bingo claims are checked and what money
''' they pay, and the automatic stop when a favourite card wins. SorteoEnMarcha and CantarCorrecto
''' build a draw and run a correct claim, and the tests read the resulting state from frmPrincipal
''' and from the static Sorteo fields. The money figures follow from a stake of 50 with 30 percent
''' going to the line, so the line pays 15.00 and the bingo pays the remaining 35.00. When two cards
''' win the same prize, that amount is split, giving 7.50 for each line and 17.50 for each bingo.
''' </summary>
Public Class PremiosTests

    ''' <summary>
    ''' Builds a premium database with a stake of 50 and a 30 percent line share, starts a new draw
    ''' and advances one step, so a ball is out before any claim is made; bDinero turns money play
    ''' on or off.
    ''' </summary>
    Private Function SorteoEnMarcha(Optional ByVal bDinero As Boolean = False) As frmPrincipal
        PrepararBBDD(tipo_licencia.premium)
        Sorteo.JUGAR_DINERO = bDinero
        Sorteo.DINERO_JUGADO = 50
        Sorteo.PORCENTAJE_PREMIO_LINEA = 30
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()
        oPrincipal.btnNuevoSorteo.PerformClick()
        PasoDelSorteo(oPrincipal)
        Return oPrincipal
    End Function

    ''' <summary>
    ''' Canta el premio con el botón, lo da por correcto y devuelve lo que frmPremios dice del dinero,
    ''' junto con los mensajes que aparecen.
    ''' </summary>
    Private Function CantarCorrecto(ByVal oPrincipal As frmPrincipal, ByVal btnCantar As Button, ByRef aTextos As List(Of String)) As String
        Dim cPremio As String = ""
        ' The outer callback handles frmCantarPremio, and the inner Mensajes handles the
        ' frmPremios that opens after btnCorrecto is pressed; the messages from the whole exchange
        ' go back to the caller through aTextos.
        aTextos = Mensajes(Sub() btnCantar.PerformClick(), cPantalla:="frmCantarPremio", oEnPantalla:=
            Sub(f)
                ' While a claim is being checked, the ball timer must be stopped.
                Assert.False(oPrincipal.tTiempoEntreBolas.Enabled)
                Mensajes(Sub() CType(f, frmCantarPremio).btnCorrecto.PerformClick(), cPantalla:="frmPremios", oEnPantalla:=
                    Sub(p)
                        cPremio = CType(p, frmPremios).lblPremioSinCarton.Text
                        p.Close()
                    End Sub)
            End Sub)
        ' The comma is replaced with a dot so the expected amounts hold whatever decimal separator
        ' the current culture uses.
        Return cPremio.Replace(",", ".")
    End Function

    <Fact>
    Public Sub Una_linea_correcta_muestra_su_dinero_y_el_sorteo_sigue_sin_linea()
        Dim oPrincipal As frmPrincipal = SorteoEnMarcha(True)
        Dim aTextos As List(Of String) = Nothing

        ' With 30 percent of 50, the line is worth 15.00; the claim produces no other message, and
        ' the line button is disabled while balls keep coming.
        Assert.Equal("Al ganador de la línea le corresponden: 15.00€", CantarCorrecto(oPrincipal, oPrincipal.btnLinea, aTextos))
        Assert.Empty(aTextos)
        Assert.False(oPrincipal.btnLinea.Enabled)
        Assert.True(oPrincipal.tTiempoEntreBolas.Enabled)
    End Sub

    <Fact>
    Public Sub Una_linea_erronea_deja_seguir_el_sorteo_con_linea()
        Dim oPrincipal As frmPrincipal = SorteoEnMarcha()

        ' Declaring the claim wrong must leave the line prize available and restart the timer.
        Mensajes(Sub() oPrincipal.btnLinea.PerformClick(), cPantalla:="frmCantarPremio", oEnPantalla:=
            Sub(f) CType(f, frmCantarPremio).btnNoCorrecto.PerformClick())

        Assert.True(oPrincipal.btnLinea.Enabled)
        Assert.True(oPrincipal.tTiempoEntreBolas.Enabled)
    End Sub

    <Fact>
    Public Sub Un_bingo_correcto_muestra_su_dinero_y_termina_el_sorteo()
        Dim oPrincipal As frmPrincipal = SorteoEnMarcha(True)
        Dim aTextos As List(Of String) = Nothing

        ' The bingo pays the rest of the stake, 50 − 15 = 35.00, and it ends the draw with a
        ' single "finalizado" message.
        Assert.Equal("Al ganador del bingo le corresponden: 35.00€", CantarCorrecto(oPrincipal, oPrincipal.btnBingo, aTextos))
        Assert.Contains("finalizado", aTextos.Single)
        Assert.False(Sorteo.SORTEO_ACTIVO)
        Assert.False(oPrincipal.tTiempoEntreBolas.Enabled)
    End Sub

    <Fact>
    Public Sub Con_el_aviso_el_sorteo_se_para_en_la_primera_linea_y_en_el_bingo_de_los_cartones_en_juego()
        PrepararBBDD(tipo_licencia.premium)
        ' Cards 1 and 2 are given the same numbers and both are saved as favourites, so every
        ' prize is won by both at once and gets split between them.
        Series.GuardarSerieBBDD("Sala")
        Dim nSerie As Integer = Series.ObtenerIdSerie("Sala")
        Series.GuardarNumeroCartonesSerieCreada(nSerie, 3)
        EscribirCarton(nSerie, 1, CartonDePrueba())
        EscribirCarton(nSerie, 2, CartonDePrueba())
        For Each nCarton As Integer In {1, 2}
            CONEXION.Ejecutar_SQL("insert into cartones_favoritos (id_serie,carton) values (" & nSerie & "," & nCarton & ")", CONEXION.Conexion, True)
        Next
        Series.CargarCartonesSeriesFavoritasEnPropiedades()
        Sorteo.AVISA_PREMIO = True
        Sorteo.JUGAR_DINERO = True
        Sorteo.DINERO_JUGADO = 50
        Sorteo.PORCENTAJE_PREMIO_LINEA = 30
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()
        oPrincipal.btnNuevoSorteo.PerformClick()
        ' The timer is switched off so that balls come only from the explicit PasoDelSorteo calls.
        oPrincipal.tTiempoEntreBolas.Enabled = False
        Dim aOrden As Integer() = LineaDePrueba(2).Concat(LineaDePrueba(1)).Concat(LineaDePrueba(3)).ToArray
        Sorteo.NUMEROS_SORTEO.Clear()
        Sorteo.NUMEROS_SORTEO.AddRange(aOrden.Concat(Enumerable.Range(1, 90).Except(aOrden)).ToArray)

        For i As Integer = 1 To 4
            ' Four balls go out without a prize; the fifth completes a line, and frmPremios opens.
            PasoDelSorteo(oPrincipal)
        Next
        Dim aFilas As New List(Of String)
        Dim aVerdes As New List(Of String)
        Mensajes(Sub() PasoDelSorteo(oPrincipal), cPantalla:="frmPremios", oEnPantalla:=
            Sub(p)
                Dim oPremios = CType(p, frmPremios)
                For Each oFila As ListViewItem In oPremios.lstPremios.Items
                    ' Skip(2) drops the first two columns, so each row reads
                    ' series|card|prize|amount; the 15.00 line is split into 7.50 per card.
                    aFilas.Add(String.Join("|", oFila.SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(2).Select(Function(s) s.Text)))
                Next
                ' The second row belongs to card 2, and frmVerCarton shows it with its winning
                ' line highlighted.
                oPremios.lstPremios.Items(1).Selected = True
                Mensajes(Sub() oPremios.btnVerCarton.PerformClick(), cPantalla:="frmVerCarton", oEnPantalla:=
                    Sub(v)
                        For Each oCasilla As Control In CType(v, frmVerCarton).pCarton1.Controls
                            ' The blank cells (value 0) on the winning line are also coloured,
                            ' which is why the expected list contains the "=0" entries.
                            If oCasilla.BackColor = Color.LightSeaGreen Then aVerdes.Add(oCasilla.Name & "=" & oCasilla.Text)
                        Next
                        v.Close()
                    End Sub)
                p.Close()
            End Sub)

        Assert.Equal({"Sala|1|Línea|7.50€", "Sala|2|Línea|7.50€"}, aFilas.Select(Function(c) c.Replace(",", ".")).ToArray)
        Assert.Equal({"txtC1N02=2", "txtC1N05=0", "txtC1N08=22", "txtC1N11=0", "txtC1N14=42", "txtC1N17=0", "txtC1N20=62", "txtC1N23=0", "txtC1N26=82"}, aVerdes.OrderBy(Function(c) c).ToArray)
        Assert.False(oPrincipal.btnLinea.Enabled)
        Assert.True(oPrincipal.tTiempoEntreBolas.Enabled)
        ' The prize dialog turned the timer back on, so it is turned off again to keep manual
        ' control.
        oPrincipal.tTiempoEntreBolas.Enabled = False

        ' Balls 6 to 14 must not open frmPremios, so any prize shown there fails the test; the
        ' fifteenth ball completes the card.
        For i As Integer = 6 To 14
            Assert.Empty(Mensajes(Sub() PasoDelSorteo(oPrincipal), cPantalla:="frmPremios", oEnPantalla:=Sub(p) Assert.True(False, "premio antes del bingo")))
        Next
        aFilas.Clear()
        Dim aTextos = Mensajes(Sub() PasoDelSorteo(oPrincipal), cPantalla:="frmPremios", oEnPantalla:=
            Sub(p)
                For Each oFila As ListViewItem In CType(p, frmPremios).lstPremios.Items
                    ' SubItems 4 and 5 are the prize and the amount; the bingo's 35.00 is split
                    ' into 17.50 for each of the two identical cards.
                    aFilas.Add(oFila.SubItems(4).Text & "|" & oFila.SubItems(5).Text)
                Next
                p.Close()
            End Sub)

        Assert.Equal({"Bingo|17.50€", "Bingo|17.50€"}, aFilas.Select(Function(c) c.Replace(",", ".")).ToArray)
        Assert.Contains("finalizado", aTextos.Single)
        Assert.False(Sorteo.SORTEO_ACTIVO)
    End Sub

    <Fact>
    Public Sub Una_linea_es_premio_si_todos_sus_numeros_han_salido_y_los_blancos_cuentan_como_cubiertos()
        Dim aSalidos As New ArrayList From {2, 22, 42, 62}
        Dim aLinea As New ArrayList From {2L, 0L, 22L, 0L, 42L, 0L, 62L, 0L, 82L}

        ' 82 has not been drawn yet, so the line is not complete even though its zeros never
        ' appear among the drawn balls.
        Assert.False(frmPremios.ComprobarTodosNumerosEstanEnVerde(aSalidos, aLinea))
        aSalidos.Add(82)
        ' Once 82 is added, every non-zero number has been drawn and the zeros count as covered,
        ' so the line is a prize.
        Assert.True(frmPremios.ComprobarTodosNumerosEstanEnVerde(aSalidos, aLinea))
    End Sub

End Class
