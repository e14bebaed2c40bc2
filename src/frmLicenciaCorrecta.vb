' Confirms to the user that a license was entered, then hands control back to the main window. The
' constructor stores which kind of license was entered, and the Load handler uses it to choose the
' label text, so the kind must be given before the form is shown. The close button reloads
' configuration values. If the main window is already open it asks the user to restart; otherwise
' it opens the main window itself.
Option Explicit On
Imports Access
Public Class frmLicenciaCorrecta
    Dim cConexion As Access.Access
    Dim cIrPantalla As Boolean
    Public Enum Licencia
        lincencia_single
        licencia_premium
    End Enum
    Dim eLicencia As Licencia
    Public Sub New(ByVal eTipoLicencia As Licencia)
        InitializeComponent()
        eLicencia = eTipoLicencia
    End Sub
    Private Sub frmLicenciaCorrecta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the two enum values are handled; any other value leaves the label text unchanged.
        If (eLicencia = Licencia.lincencia_single) Then
            lblInformacion1.Text = "La licencia Single se ha introducido correctamente. Gracias por obtener su número de licencia."
        ElseIf (eLicencia = Licencia.licencia_premium) Then
            lblInformacion1.Text = "La licencia Premium se ha introducido correctamente. Gracias por obtener su número de licencia."
        End If
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        ' Configuration is reloaded before the check so that a main window opened here starts with
        ' the new values. A main window that is already open does not pick them up, so the message
        ' asks the user to restart instead.
        General.CargarValoresConfiguracion()
        Dim i As Integer
        For i = 0 To My.Application.OpenForms.Count() - 1
            If (My.Application.OpenForms().Item(i).Name = "frmPrincipal") Then
                MsgBox("Para que la aplicación registre los cambios de la licencia introducida debe cerrarla. Por favor, cierre el programa y vuelva a abrirlo.", MsgBoxStyle.Information, "Atención")
                Me.Close()
                Exit Sub
            End If
        Next i
        Dim formulario As frmPrincipal = My.Forms.frmPrincipal
        formulario.Show()
        Me.Close()
    End Sub

    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        '------------------------------------------------------------------
        ' Procedimiento:        btnWeb_Click
        ' Descripción:          Se carga la web de la empresa
        '------------------------------------------------------------------
        ' 1.0.0         2010-OCT-10         Codificación
        '------------------------------------------------------------------

        Process.Start("www.empresa.example")
    End Sub

    Private Sub frmLicenciaCorrecta_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

End Class
