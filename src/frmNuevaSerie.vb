' Creates a named series of cards, or changes an existing series' name and card count, depending
' on the mode passed to the constructor. The constructor stores the mode and the old series name,
' Load fills the fields from that name, and the accept button runs the license checks, the name
' checks and the database calls. The bCancelar flag is set on Load and cleared only after a
' successful save. FormClosed therefore reports DialogResult.No for every other way of closing,
' including the cancel button and the window's close box.
Option Explicit On
Public Class frmNuevaSerie
    Dim bCancelar As Boolean
    Public Enum TipoForm
        nueva_serie
        modificar_serie
    End Enum
    Dim eTipoform As TipoForm
    Dim cNombreSerieAntigua As String
    Public Sub New(ByVal TipoFormulario As TipoForm, Optional ByVal NombreSerieAntigua As String = "")
        '------------------------------------------------------------------
        ' Función:              New(TipoForm)
        ' Descripción:          Esta función se lanza al constructor de frmNuevaSerie. Inicializa los componentes y establece el modo del formulario en modo nueva serie
        '                       o modificar serie.
        ' Parámetros de entrada: TipoFormulario: Esta variable puede tener dos valores: nueva_serie o modificar_serie. En función de su valor el formulario tomara un diseño
        '                       u otro.
        ' Parámetros de salida:
        '------------------------------------------------------------------
        ' 1.0.0         2011-AGO-20         Codificación
        '------------------------------------------------------------------

        InitializeComponent()
        eTipoform = TipoFormulario
        cNombreSerieAntigua = NombreSerieAntigua
        txtNombreSerie.Focus()
    End Sub

    Private Sub frmNuevaSerie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bCancelar = True
        txtNombreSerie.Text = cNombreSerieAntigua
        ' An empty old name gives a blank form, and the card count is not looked up.
        If cNombreSerieAntigua = "" Then Exit Sub
        txtNumeroCartones.Text = ObtenerNumeroDeCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua))
        If (eTipoform = TipoForm.modificar_serie) Then
            txtNumeroCartones.Text = ObtenerNumeroDeCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua))
        End If
    End Sub

    Private Sub frmNuevaSerie_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If (bCancelar = True) Then
            Me.DialogResult = DialogResult.No
        End If
    End Sub

    ''' <summary>
    ''' Empty fields stop the save with a message before any license or database work is done.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If (txtNombreSerie.Text = "") Then MsgBox("Por favor, escriba el nombre de la nueva serie.", MsgBoxStyle.Information, "Atención") : Exit Sub
        If (txtNumeroCartones.Text = "") Then MsgBox("Por favor, escriba el número de cartones de la serie.", MsgBoxStyle.Information, "Atención") : Exit Sub
        If (eTipoform = TipoForm.nueva_serie) Then
            ' The series-level check comes first. The two card-count checks receive the requested
            ' count; when either fails, this form shows its own message and stops before anything
            ' is saved.
            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.nueva_serie, True, 0) = False) Then Exit Sub
            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_2_cartones, False, CInt(txtNumeroCartones.Text)) = False) Then MsgBox("No puede crear más de 2 cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención") : Exit Sub
            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_8_cartones, False, CInt(txtNumeroCartones.Text)) = False) Then MsgBox("No puede crear más de 8 cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención") : Exit Sub

            If (ComprobarNombreSerieExiste(txtNombreSerie.Text) = True) Then MsgBox("Ya existe un nombre de serie guardada con el nombre: " & txtNombreSerie.Text & ". Por favor, escriba otro nombre diferente.", MsgBoxStyle.OkOnly, "Atención") : Exit Sub
            ' The new series' id is read back as the last series created, so the card step must
            ' follow this insert directly. Its third argument is 1, the same argument that the
            ' modify branch sets to the stored count plus one.
            GuardarSerieBBDD(CStr(txtNombreSerie.Text))
            GuardarNumeroCartonesSerieCreada(ObtenerUltimoNumeroSerieCreada(), CInt(txtNumeroCartones.Text), 1)
            MsgBox("La serie se ha creado correctamente.", MsgBoxStyle.Information, "Atención")
            bCancelar = False
            Me.Close()
        ElseIf (eTipoform = TipoForm.modificar_serie) Then
            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.modificar_serie, True, 0) = False) Then Exit Sub

            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_2_cartones, False, CInt(txtNumeroCartones.Text)) = False) Then MsgBox("No puede crear más de 2 cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención") : Exit Sub
            If (General.ComprobarSiDisponeDeLicencia(General.TipoFuncion.crear_mas_8_cartones, False, CInt(txtNumeroCartones.Text)) = False) Then MsgBox("No puede crear más de 8 cartones con la licencia adquirida actualmente.", MsgBoxStyle.Information, "Atención") : Exit Sub
            ' A new name may not be that of another series.
            If (txtNombreSerie.Text <> cNombreSerieAntigua AndAlso ComprobarNombreSerieExiste(txtNombreSerie.Text) = True) Then MsgBox("Ya existe un nombre de serie guardada con el nombre: " & txtNombreSerie.Text & ". Por favor, escriba otro nombre diferente.", MsgBoxStyle.OkOnly, "Atención") : Exit Sub
            ' Card changes use the id found by the old name. With 10 cards stored and 6 requested,
            ' the user is asked to confirm and the cards are cut down to 6. With 5 stored and 8
            ' requested, cards are added with a third argument of 6. Equal counts skip both steps
            ' and only the name is saved.
            If (ObtenerNumeroDeCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua)) > CInt(txtNumeroCartones.Text)) Then
                If (MsgBox("El número de cartones que ha seleccionado es menor que los cartones que hay guardados para esta serie. Se eliminarán los cartones que haya en exceso. ¿Desea continuar?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Atención") = MsgBoxResult.No) Then Exit Sub
                EliminarCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua), CInt(txtNumeroCartones.Text))
            ElseIf (ObtenerNumeroDeCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua)) < CInt(txtNumeroCartones.Text)) Then
                GuardarNumeroCartonesSerieCreada(ObtenerIdSerie(cNombreSerieAntigua), CInt(txtNumeroCartones.Text), ObtenerNumeroDeCartonesSerie(ObtenerIdSerie(cNombreSerieAntigua)) + 1)
            End If
            ' The rename runs last because the card steps above look the series up by its old
            ' name.
            ModificarSerieBBDD(cNombreSerieAntigua, CStr(txtNombreSerie.Text))
            MsgBox("La serie se ha modificado correctamente.", MsgBoxStyle.Information, "Atención")
            bCancelar = False
            Me.Close()
        End If
        ' Reached after Me.Close in either branch, because Close does not end the sub. Every
        ' failed check has already left through Exit Sub, so these values are set only after a
        ' save.
        NOMBRE_NUEVA_SERIE = CStr(txtNombreSerie.Text)
        CARTONES_NUEVA_SERIE = CInt(txtNumeroCartones.Text)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Filters typing in the card count. SoloNumeros returns 0 for a key to reject, and marking the
    ''' event handled drops that character.
    ''' </summary>
    Private Sub txtNumeroCartones_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroCartones.KeyPress
        Dim KeyAscii As Short
        KeyAscii = Asc(e.KeyChar)
        KeyAscii = SoloNumeros(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
End Class
