''' <summary>
''' Lets the user pick one series from a list and returns its ID through Series.ID_SERIE before the
''' form closes. On load, CargarSeries adds one row per series holding the ID, an empty Nº
''' placeholder, the name and the card count. EscribirNumerosFilas then fills that placeholder. It
''' must run second, because it writes into subitem 1, which CargarSeries creates. Cancel closes the
''' form without setting the ID.
''' </summary>
Public Class frmSeries

    Private Sub frmSeries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CargarSeries()
        Call EscribirNumerosFilas()
    End Sub

    Private Sub CargarSeries()
        Dim DR As System.Data.OleDb.OleDbDataReader = Nothing

        Try
            'Obtenemos todas las series existentes
            DR = CONEXION.Ejecutar_SQL("select id_serie,nombre_serie from series", CONEXION.Conexion, True)
            While DR.Read
                ' The row text is the ID as digits, and btnAceptar reads it back with CInt, so it
                ' must stay numeric.
                Me.lstSeries.Items.Add(CStr(CInt(DR.Item("id_serie"))))
                Me.lstSeries.Items(Me.lstSeries.Items.Count - 1).SubItems.Add("") 'Nº will be an empty string for now
                Me.lstSeries.Items(Me.lstSeries.Items.Count - 1).SubItems.Add(DR.Item("nombre_serie").ToString())
                If DR.Item("id_serie") IsNot Nothing Then
                    Me.lstSeries.Items(Me.lstSeries.Items.Count - 1).SubItems.Add(CStr(Series.ObtenerNumeroDeCartonesSerie(CInt(DR.Item("id_serie")))))
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " |CargarSeries", MsgBoxStyle.Critical, "Error")
        End Try

        ' The reader is closed after the Try, so it is closed even when a row fails; rows added
        ' before the error stay in the list.
        If Not DR Is Nothing Then DR.Close()
    End Sub

    Private Sub EscribirNumerosFilas()
        'Poemos números bien en la columna Nº
        For i As Integer = 0 To Me.lstSeries.Items.Count - 1
            ' Numbers are 1-based: row 0 shows "1" and row 4 shows "5".
            Me.lstSeries.Items(i).SubItems(1).Text = CStr(i + 1)
        Next
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            If Me.lstSeries.Items.Count = 0 Then
                MsgBox("No hay ninguna serie para seleccionar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If


            If Me.lstSeries.SelectedItems.Count = 0 Then
                MsgBox("Por favor, seleccione la serie que desee de la lista..", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            'Si se puede salir, escribimos el ID de la serie en al var global
            Series.ID_SERIE = CInt(Me.lstSeries.SelectedItems(0).Text)
            Me.Close()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message & " |Aceptar", MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
