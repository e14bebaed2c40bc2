''' <summary>
''' Tests of the new-series dialog and the card editor, each driven through its controls on a fresh
''' database from PrepararBBDD. NuevaSerieTests fills frmNuevaSerie and reads the stored casillas
''' back row by row. EditorCartonesTests opens frmCartones from the main screen, runs each test's
''' actions once the editor is visible, and then closes it. Mensajes captures every MsgBox, so
''' assertions check both the message texts in the order they appeared and what ended up in the
''' database or the printed text file. Card contents come from CartonDePrueba, whose known numbers
''' make the expected values traceable.
''' </summary>
Public Class NuevaSerieTests

    Private Function Aceptar(ByVal cNombre As String, ByVal cCartones As String, Optional ByVal eTipo As frmNuevaSerie.TipoForm = frmNuevaSerie.TipoForm.nueva_serie, Optional ByVal cAntigua As String = "") As List(Of String)
        Dim oSerie As New frmNuevaSerie(eTipo, cAntigua)
        oSerie.Show()
        oSerie.txtNombreSerie.Text = cNombre
        oSerie.txtNumeroCartones.Text = cCartones
        ' Every message is answered Yes, so confirmations such as removing cards go ahead; the
        ' texts come back in the order shown.
        Return Mensajes(Sub() oSerie.btnAceptar.PerformClick(), DialogResult.Yes)
    End Function

    Private Function Casillas(ByVal cNombre As String) As List(Of Integer)
        Dim aCasillas As New List(Of Integer)
        ' Every card row of the series is read and its 27 casillas are appended, so n cards give
        ' 27 × n values, with 0 for a blank casilla.
        Dim drCartones = CONEXION.Ejecutar_SQL("select * from numeros_cartones where id_serie=" & Series.ObtenerIdSerie(cNombre), CONEXION.Conexion, True)
        While drCartones.Read
            For i As Integer = 1 To 27
                aCasillas.Add(CInt(drCartones("casilla" & i)))
            Next
        End While
        Return aCasillas
    End Function

    <Fact>
    Public Sub Sin_licencia_una_sola_serie_de_dos_cartones_en_blanco()
        PrepararBBDD()

        ' Each invalid attempt must show exactly one message: an empty name, an empty count, and
        ' then 3 cards, over the two allowed without a license.
        Assert.Contains("escriba el nombre", Aceptar("", "2").Single)
        Assert.Contains("número de cartones", Aceptar("Sala", "").Single)
        Assert.Contains("más de 2 cartones", Aceptar("Sala", "3").Single)
        Assert.Contains("creado correctamente", Aceptar("Sala", "2").Single)
        ' Once one series exists, a second is refused without a license.
        Assert.Contains("no puede crear más cartones", Aceptar("Otra", "1").Single)

        Assert.Equal(1, Series.NumeroSeriesCreadas)
        Assert.Equal(2, Series.ObtenerNumeroDeCartonesSerie("Sala"))
        ' Two cards of 27 casillas each, all stored as 0, show that new cards start blank.
        Assert.Equal(54, Casillas("Sala").Where(Function(n) n = 0).Count)
    End Sub

    <Fact>
    Public Sub Un_nombre_que_ya_existe_no_crea_otra_serie()
        PrepararBBDD(tipo_licencia.premium)
        Aceptar("Sala", "2")

        ' A duplicate name is refused, and no second series is stored.
        Assert.Contains("Ya existe", Aceptar("Sala", "4").Single)
        Assert.Equal(1, Series.NumeroSeriesCreadas)
        Aceptar("Otra", "2")
        ' Renaming Otra to the existing name Sala in modify mode is also refused; Otra keeps its
        ' id, since ObtenerIdSerie gives 0 for a name that is not stored.
        Assert.Contains("Ya existe", Aceptar("Sala", "2", frmNuevaSerie.TipoForm.modificar_serie, "Otra").Single)
        Assert.NotEqual(0, Series.ObtenerIdSerie("Otra"))
    End Sub

    <Fact>
    Public Sub Modificar_una_serie_anade_o_quita_cartones_y_cambia_el_nombre()
        PrepararBBDD(tipo_licencia.premium)
        Aceptar("Sala", "5")

        ' With the same name and 5 cards raised to 8, cards are added.
        Aceptar("Sala", "8", frmNuevaSerie.TipoForm.modificar_serie, "Sala")
        Assert.Equal(8, Series.ObtenerNumeroDeCartonesSerie("Sala"))
        ' Renaming while cutting 8 cards to 3 first warns that cards will be removed, and Aceptar
        ' answers Yes.
        Dim aTextos = Aceptar("Mañana", "3", frmNuevaSerie.TipoForm.modificar_serie, "Sala")

        Assert.Contains("Se eliminarán los cartones", aTextos(0))
        Assert.Equal(0, Series.ObtenerIdSerie("Sala"))
        Assert.Equal(3, Series.ObtenerNumeroDeCartonesSerie("Mañana"))
        ' 3 cards × 27 casillas = 81 values are left.
        Assert.Equal(81, Casillas("Mañana").Count)
    End Sub

End Class

Public Class EditorCartonesTests

    ''' <summary>
    ''' The series and its card rows are created directly, without the dialog, and its id is
    ''' returned.
    ''' </summary>
    Private Function SerieConCartones(ByVal cNombre As String, ByVal nCartones As Integer) As Integer
        Series.GuardarSerieBBDD(cNombre)
        Dim nSerie As Integer = Series.ObtenerIdSerie(cNombre)
        Series.GuardarNumeroCartonesSerieCreada(nSerie, nCartones)
        Return nSerie
    End Function

    ''' <summary>
    ''' Abre el editor de cartones desde la pantalla principal y actúa en él.
    ''' </summary>
    Private Function EnElEditor(ByVal oAccion As Action(Of frmCartones), Optional ByVal eRespuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()
        ' The editor is handled through cPantalla, the route Mensajes offers for forms opened with
        ' ShowDialog; messages from both the main screen and the editor are answered with
        ' eRespuesta.
        Return Mensajes(Sub() oPrincipal.btnCartones.PerformClick(), eRespuesta, "frmCartones",
                        Sub(f)
                            ' The condition is never true, so this is a fixed one-second pause,
                            ' pumping events while the editor finishes loading.
                            Esperar(Function() False, 1)
                            oAccion(CType(f, frmCartones))
                            ' Closing the editor lets the button click above return.
                            f.Close()
                        End Sub)
    End Function

    <Fact>
    Public Sub Abrir_una_serie_y_pasar_los_cartones_de_seis_en_seis()
        PrepararBBDD()
        SerieConCartones("Primera", 2)
        ' Fourteen cards give pages of six: 1–6, 7–12 and 13–14.
        Dim nSerie As Integer = SerieConCartones("Segunda", 14)
        ' Card 13 gets the test card; card 14 stays all zeros.
        EscribirCarton(nSerie, 13, CartonDePrueba())
        Dim aEtiquetas As New List(Of String)

        Dim aTextos = EnElEditor(Sub(oCartones)
                                     Mensajes(Sub() oCartones.tsbAbrirSerie.PerformClick(), cPantalla:="frmSeries", oEnPantalla:=
                                         Sub(s)
                                             ' Index 1 is the second series in the list, which the
                                             ' first label check expects to be Segunda.
                                             CType(s, frmSeries).lstSeries.Items(1).Selected = True
                                             CType(s, frmSeries).btnAceptar.PerformClick()
                                         End Sub)
                                     aEtiquetas.Add(oCartones.cbseries.Text & "|" & oCartones.lblCarton1.Text)
                                     oCartones.tsbsiguiente.PerformClick()
                                     aEtiquetas.Add(oCartones.lblCarton1.Text)
                                     oCartones.tsbsiguiente.PerformClick()
                                     aEtiquetas.Add(oCartones.lblCarton1.Text & "|" & oCartones.txtC1N02.Text & "|" & oCartones.txtC1N01.Text & "|" & oCartones.txtC2N02.Text)
                                     ' No fourth page exists, so this shows the single 'No hay más
                                     ' cartones' message; going back shows 7–12, where the sixth
                                     ' label is card 12.
                                     oCartones.tsbsiguiente.PerformClick()
                                     oCartones.tsbAtras.PerformClick()
                                     aEtiquetas.Add(oCartones.lblCarton6.Text)
                                 End Sub)

        Assert.Equal({"Segunda|Cartón Nº: 1", "Cartón Nº: 7", "Cartón Nº: 13|2||", "Cartón Nº: 12"}, aEtiquetas.ToArray)
        Assert.Contains("No hay más cartones", aTextos.Single)
    End Sub

    <Fact>
    Public Sub Las_casillas_guardan_numeros_del_1_al_90_solo_con_licencia_premium_sin_repetir_y_hasta_15()
        PrepararBBDD(tipo_licencia.premium)
        Dim nSerie As Integer = SerieConCartones("Sala", 2)
        Dim aCarton As Integer() = CartonDePrueba()
        ' The test card has 12 blank casillas; blanking casilla 2 makes 13, room for exactly one
        ' more number.
        aCarton(1) = 0
        EscribirCarton(nSerie, 1, aCarton)

        Dim aTextos = EnElEditor(Sub(oCartones)
                                     oCartones.txtC1N01.Text = "95"
                                     oCartones.txtC1N01.Text = "11"
                                     oCartones.txtC1N01.Text = "7"
                                     ' Card 2 has no numbers yet, so the same 7 is accepted there.
                                     oCartones.txtC2N01.Text = "7"
                                     ' Filling casilla 3 would leave 11 blanks, below the minimum
                                     ' of 12, so it is refused.
                                     oCartones.txtC1N03.Text = "8"
                                     ' Under a Normal license this edit is neither saved nor
                                     ' reported, as the count of 3 messages and the 0 checked
                                     ' below show.
                                     TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal
                                     oCartones.txtC2N02.Text = "9"
                                 End Sub)

        Assert.Contains("entre el 1 y el 90", aTextos(0))
        Assert.Contains("ya está en este cartón", aTextos(1))
        Assert.Contains("Al menos debe haber 12 casillas", aTextos(2))
        Assert.Equal(3, aTextos.Count)
        ' NumerosLineaCarton gives one line's values as Long, and index 0 is column 1.
        Assert.Equal(7L, Series.NumerosLineaCarton(nSerie, 1, 1)(0))
        Assert.Equal(0L, Series.NumerosLineaCarton(nSerie, 1, 3)(0))
        Assert.Equal(7L, Series.NumerosLineaCarton(nSerie, 2, 1)(0))
        Assert.Equal(0L, Series.NumerosLineaCarton(nSerie, 2, 2)(0))
    End Sub

    <Fact>
    Public Sub Introducir_numero_o_simbolo_actua_sobre_la_casilla_seleccionada()
        PrepararBBDD(tipo_licencia.premium)
        Dim nSerie As Integer = SerieConCartones("Sala", 1)
        EscribirCarton(nSerie, 1, CartonDePrueba())

        Dim aTextos = EnElEditor(Sub(oCartones)
                                     ' With no casilla selected, both buttons show the same
                                     ' message.
                                     oCartones.tsbIntroducirNumero.PerformClick()
                                     oCartones.tsbIntroducirSimbolo.PerformClick()
                                     ' Passing through -1 forces a real selection change even if
                                     ' index 0 was already selected, so the series is loaded
                                     ' again.
                                     oCartones.cbseries.SelectedIndex = -1
                                     oCartones.cbseries.SelectedIndex = 0
                                     ' Pulsar raises the protected OnClick by reflection to select
                                     ' casilla 2, which turns yellow.
                                     Pulsar(oCartones.txtC1N02)
                                     Assert.Equal(Color.Yellow, oCartones.txtC1N02.BackColor)
                                     oCartones.tsbIntroducirSimbolo.PerformClick()
                                 End Sub)

        Assert.Equal(2, aTextos.Count)
        Assert.All(aTextos, Sub(c) Assert.Contains("seleccione primero la casilla", c))
        Assert.Equal(0L, Series.NumerosLineaCarton(nSerie, 1, 2)(0))
        Assert.Equal(22L, Series.NumerosLineaCarton(nSerie, 1, 2)(2))
    End Sub

    <Fact>
    Public Sub Eliminar_una_serie_borra_sus_cartones_y_favoritos()
        PrepararBBDD()
        Dim nSerie As Integer = SerieConCartones("Sala", 2)
        ' A favorite for card 1 must be removed along with the series.
        CONEXION.Ejecutar_SQL("insert into cartones_favoritos (id_serie,carton) values (" & nSerie & ",1)", CONEXION.Conexion, True)

        Dim aTextos = EnElEditor(Sub(oCartones) oCartones.tsbEliminar.PerformClick(), DialogResult.Yes)

        Assert.Contains("¿Desea eliminar la serie Sala", aTextos.Single)
        Assert.Equal(0, Series.NumeroSeriesCreadas)
        ' Ejecutar_SQL counts the rows before returning, so the row count alone shows that no card
        ' rows are left.
        CONEXION.Ejecutar_SQL("select numero_carton from numeros_cartones where id_serie=" & nSerie, CONEXION.Conexion, True)
        Assert.Equal(0, CONEXION.NumeroRegistrosDevueltos)
        Assert.Empty(Series.ObtenerTodasSeriesFavoritas())
    End Sub

    <Fact>
    Public Sub El_generador_solo_con_premium_y_cada_carton_con_15_numeros_5_por_linea_de_su_decena()
        PrepararBBDD(tipo_licencia.normal)
        Assert.Contains("licencia Premium", EnElEditor(Sub(oCartones) oCartones.tsbGenerador.PerformClick()).Single)

        TIPO_LICENCIA_PROGRAMA = tipo_licencia.premium
        Dim cSeries As String = ""
        Dim aTextos = EnElEditor(Sub(oCartones)
                                     ' The generator opens inside the editor, and a nested
                                     ' Mensajes acts on it once it shows; the creation message
                                     ' ends up in the list EnElEditor returns, as the assertion
                                     ' below expects.
                                     Mensajes(Sub() oCartones.tsbGenerador.PerformClick(), cPantalla:="frmGeneradorSeries", oEnPantalla:=
                                         Sub(g)
                                             CType(g, frmGeneradorSeries).txtNombreSerie.Text = "Generada"
                                             CType(g, frmGeneradorSeries).nudCartones.Value = 4
                                             CType(g, frmGeneradorSeries).btnCrear.PerformClick()
                                         End Sub)
                                     ' The editor's series list holds the new series, the only one
                                     ' in the database.
                                     cSeries = oCartones.cbseries.Items.Count.ToString
                                 End Sub)

        Assert.Contains("creado correctamente", aTextos.Single)
        Assert.Equal("1", cSeries)
        Dim nSerie As Integer = Series.ObtenerIdSerie("Generada")
        For nCarton As Integer = 1 To 4
            Dim aNumeros As New List(Of Integer)
            For nLinea As Integer = 1 To 3
                Dim aLinea = Series.NumerosLineaCarton(nSerie, nCarton, nLinea).Cast(Of Long).Select(Function(n) CInt(n)).ToList
                ' Each line has 5 numbers and 4 blanks, and a number in column c lies in
                ' (c-1)×10+1 to c×10; for example, column 9 holds 81 to 90.
                Assert.Equal(5, aLinea.Where(Function(n) n <> 0).Count)
                For nColumna As Integer = 1 To 9
                    If aLinea(nColumna - 1) <> 0 Then Assert.InRange(aLinea(nColumna - 1), (nColumna - 1) * 10 + 1, nColumna * 10)
                Next
                aNumeros.AddRange(aLinea.Where(Function(n) n <> 0))
            Next
            ' Each card holds 15 numbers, none repeated.
            Assert.Equal(15, aNumeros.Distinct.Count)
        Next
    End Sub

    <Fact>
    Public Sub Imprimir_con_licencia_escribe_los_seis_cartones_de_la_pagina_con_su_serie_y_numero()
        PrepararBBDD()
        Dim nSerie As Integer = SerieConCartones("Sala", 8)
        EscribirCarton(nSerie, 7, CartonDePrueba())
        ' Worksheet.PrintOut writes the filled cells as tab-separated text to a .txt file beside
        ' the workbook, here Cartones.txt in the program folder.
        Dim cImpreso As String = IO.Path.Combine(DIRECTORIO_PROGRAMA, "Cartones.txt")

        ' With no license printing is refused with a message, and nothing is written.
        Assert.Contains("licencia Normal o Premium", EnElEditor(Sub(oCartones) oCartones.tsbImprimir.PerformClick()).Single)
        Assert.False(IO.File.Exists(cImpreso))

        TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal
        EnElEditor(Sub(oCartones)
                       ' Moving to the second page prints cards 7 to 12.
                       oCartones.tsbsiguiente.PerformClick()
                       oCartones.tsbImprimir.PerformClick()
                   End Sub)

        Dim aLineas As String() = IO.File.ReadAllLines(cImpreso)
        ' Column 1 is empty, hence the leading tab; card 7's header sits in column 2 and card 8's
        ' ten columns further on, in column 12.
        Assert.Equal(vbTab & "Sala   Cartón: 7" & StrDup(10, vbTab) & "Sala   Cartón: 8", aLineas(0))
        ' Card 7's first line prints blanks as X, giving X 11 X 31 X 51 X 71 81; card 8 is all
        ' blanks, so nine X follow an empty column.
        Assert.Equal(vbTab & "X	11	X	31	X	51	X	71	81" & vbTab & vbTab & String.Join(vbTab, Enumerable.Repeat("X", 9)), aLineas(1))
        ' Rows without cells are not written, so each pair of cards takes four lines (a header and
        ' three number lines), and index 8 holds the header row of cards 11 and 12.
        Assert.Contains("Sala   Cartón: 12", aLineas(8))
    End Sub

    <Fact>
    Public Sub Sin_conexion_con_la_base_de_datos_el_editor_avisa_del_error_al_elegir_una_serie()
        PrepararBBDD()
        SerieConCartones("Sala", 2)
        Dim oCartones As New frmCartones
        oCartones.Show()
        ' Closing the shared connection makes the editor's next queries fail.
        CONEXION.Conexion.Close()

        Dim aTextos = Mensajes(Sub()
                                   ' Passing through -1 makes selecting index 0 a real change with
                                   ' the connection closed; each error message ends with a bar and
                                   ' the failing routine's name, and other messages may appear
                                   ' too.
                                   oCartones.cbseries.SelectedIndex = -1
                                   oCartones.cbseries.SelectedIndex = 0
                               End Sub)

        Assert.Contains(aTextos, Function(c) c.EndsWith("|ObtenerNumeroDeCartonesSerie"))
        Assert.Contains(aTextos, Function(c) c.EndsWith("|RellenarCasillasDeSerie"))
    End Sub

End Class
