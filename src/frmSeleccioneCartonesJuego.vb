' Lets the user pick, for each series, which cartons are favorites, and set a prize-notice option,
' saving every change straight to the database. On load the series list is filled and its first
' entry selected. Through the selection handler, that lists the series' cartons and checks its
' saved favorites; the options are then read from the configuracion table. Checking or unchecking
' a carton, or using the mark-all and unmark-all buttons, inserts or deletes rows in
' cartones_favoritos keyed by series id and carton number. On close the in-play series and carton
' collections in Series are emptied, and Series is asked to load the favorite cartons when prize
' notice is on.
Imports System.Windows.Forms

Public Class frmSeleccioneCartonesJuego


    Private Sub frmSeleccioneCartonesJuego_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' CargarSeries runs first: selecting index 0 there fires lbSeries_SelectedIndexChanged, so
        ' the first series' cartons and favorites are shown before the options load.
        CargarSeries()

        CargarOpciones()

    End Sub

    Private Sub frmSeleccioneCartonesJuego_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Both in-play collections are emptied on every close; the favorites call below runs only
        ' when prize notice is checked, otherwise they stay empty.
        Series.SERIES_EN_JUEGO.Clear()
        Series.CARTONES_EN_JUEGO.Clear()

        If cbAvisarPremio.Checked Then
            Series.CargarCartonesSeriesFavoritasEnPropiedades()
        End If

    End Sub

    Private Sub CargarSeries()

        Dim ListaSeries As New ArrayList

        Try

            lbSeries.Items.Clear()

            ListaSeries = Series.ObtenerNombresSeries()

            For i As Integer = 0 To ListaSeries.Count - 1
                lbSeries.Items.Add(ListaSeries.Item(i).ToString)
            Next

            ' Only a non-empty list gets a selection; with no series no cartons or favorites are
            ' loaded.
            If lbSeries.Items.Count > 0 Then
                lbSeries.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message + " |CargarSeries", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub CargarOpciones()

        Dim dr As OleDb.OleDbDataReader = Nothing

        Try

            ' Each row read overwrites both checkboxes, so with several configuration rows the
            ' last one wins; any value other than "S" counts as unchecked. Changing cbAvisarPremio
            ' here fires its CheckedChanged handler, which writes the same value back.
            dr = General.CONEXION.Ejecutar_SQL("select avisar_premio,jugar_series_pc from configuracion", General.CONEXION.Conexion, True)

            While dr.Read()

                If dr("avisar_premio").ToString = "S" Then
                    cbAvisarPremio.Checked = True
                Else
                    cbAvisarPremio.Checked = False
                End If

                If dr("jugar_series_pc").ToString = "S" Then
                    cbNoCartones.Checked = True
                Else
                    cbNoCartones.Checked = False
                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message + " |CargarPremios", MsgBoxStyle.Critical, "Error")
        End Try
        ' Closed outside the Try so the reader is released after an error too; it stays Nothing
        ' when the query itself throws.
        If Not dr Is Nothing Then dr.Close()
    End Sub

    Private Sub CargarCartonesFavoritos(ByVal id_serie As Integer)

        Dim dr As OleDb.OleDbDataReader = Nothing

        Try

            dr = General.CONEXION.Ejecutar_SQL("select carton from cartones_favoritos where id_serie=" & id_serie, General.CONEXION.Conexion, True)

            While dr.Read()

                    ' Carton numbers start at 1, so carton 1 checks index 0. Each check fires
                    ' clbCartones_ItemCheck, which rewrites that same favorite row. A stored
                    ' number past the end of the list throws, which stops loading the remaining
                    ' favorites and shows a notice.
                    clbCartones.SetItemChecked(CInt(dr("carton")) - 1, True)

            End While

        Catch ex As Exception
            MsgBox(ex.Message + " |CargarCartonesFavoritos", MsgBoxStyle.Information, "Atención")
        End Try
        If Not dr Is Nothing Then dr.Close()

    End Sub

    Private Sub CargarCartonesSerie(ByVal cNombreSerie As String)

        Dim nNumeroDeCartones As Integer

        Try

            ' Clearing the items also drops their check marks, so favorites from the previous
            ' series don't carry over. A count of 0 leaves the list empty.
            clbCartones.Items.Clear()

            nNumeroDeCartones = Series.ObtenerNumeroDeCartonesSerie(cNombreSerie)

            For i As Integer = 0 To nNumeroDeCartones - 1
                clbCartones.Items.Add("Cartón Nº" & (i + 1))
            Next


        Catch ex As Exception
            MsgBox(ex.Message + " |CargarCartonesSerie", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub GuardarValorAvisarPremio()

        Dim cValor As String

        Try

            If cbAvisarPremio.Checked = True Then
                cValor = "S"
            Else : cValor = "N"
            End If

            ' With no where clause the value is written to every row of configuracion.
            General.CONEXION.Ejecutar_SQL("update configuracion set avisar_premio='" & cValor & "'", General.CONEXION.Conexion, True)

        Catch ex As Exception
            MsgBox(ex.Message + " |GuardarPestañaPremios", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub GuardarCarton(ByVal id_serie As Integer, ByVal nCarton As Integer)

        Try
            ' A carton already saved is not saved twice.
            EliminarCarton(id_serie, nCarton)
            General.CONEXION.Ejecutar_SQL("insert into cartones_favoritos (id_serie,carton) values (" & id_serie & "," & nCarton & ")", General.CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message + " |GuardarCarton", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub EliminarCarton(ByVal id_serie As Integer, ByVal nCarton As Integer)

        Try
            ' Removes every row for that series and carton; deleting a carton that was never saved
            ' affects no rows.
            General.CONEXION.Ejecutar_SQL("delete from cartones_favoritos where id_serie=" & id_serie & " and carton=" & nCarton, General.CONEXION.Conexion, True)
        Catch ex As Exception
            MsgBox(ex.Message + " |EliminarCarton", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Maps True to "S" and False to "N" and writes it to jugar_series_pc in every configuracion
    ''' row, the column CargarOpciones reads into cbNoCartones.
    ''' </summary>
    Private Sub NoJugarConCartonesPC(ByVal bJugar As Boolean)

        Dim cJugarCartonesSeriesGuardadas As String

        Try

            If bJugar = True Then
                cJugarCartonesSeriesGuardadas = "S"
            Else : cJugarCartonesSeriesGuardadas = "N"
            End If

            General.CONEXION.Ejecutar_SQL("update configuracion set jugar_series_pc='" & cJugarCartonesSeriesGuardadas & "'", General.CONEXION.Conexion, True)

        Catch ex As Exception
            MsgBox(ex.Message + " |GuardarPestañaCartones", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub



    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub cbAvisarPremio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAvisarPremio.CheckedChanged
        ' This also runs when CargarOpciones changes the box during load, not only on user clicks.
        GuardarValorAvisarPremio()
        Sorteo.AVISA_PREMIO = Sorteo.AvisarPremioGanado()
    End Sub

    Private Sub lbSeries_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSeries.SelectedIndexChanged
            CargarCartonesSerie(lbSeries.SelectedItem.ToString)
            ' The displayed series name is turned into the id that keys cartones_favoritos.
            ' Cartons must be listed first so the favorites have indexes to check.
            CargarCartonesFavoritos(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString))
    End Sub

    Private Sub clbCartones_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbCartones.ItemCheck

        ' Each change of a mark is saved, whichever carton is selected. The carton number saved
        ' is the index plus one, matching the "Cartón Nº" label.
        If e.NewValue = CheckState.Checked Then
            GuardarCarton(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), e.Index + 1)
        Else : EliminarCarton(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), e.Index + 1)
        End If

    End Sub

        Private Sub MarcarDesmarcarCasillas(ByVal bMarcar As Boolean)

            ' For a series of 3 cartons, marking writes cartons 1, 2 and 3. The explicit save
            ' below covers items already in the target state, for which SetItemChecked raises no
            ' ItemCheck.
            For i As Integer = 0 To clbCartones.Items.Count - 1

                ' SetItemChecked saves a mark that changes through ItemCheck; every carton is
                ' also written to or removed from the database here, which leaves no duplicate.
                clbCartones.SetItemChecked(i, bMarcar)

                If bMarcar = True Then
                    GuardarCarton(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), i + 1)
                Else : EliminarCarton(Series.ObtenerIdSerie(lbSeries.SelectedItem.ToString), i + 1)
                End If

            Next

        End Sub

        Private Sub btnMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcar.Click
            MarcarDesmarcarCasillas(True)
        End Sub

        Private Sub btnDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmarcar.Click
            MarcarDesmarcarCasillas(False)
        End Sub
End Class
