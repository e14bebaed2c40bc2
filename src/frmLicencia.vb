Imports System.Data.OleDb
Public Class frmLicencia

    Dim cConexion As Access.Access

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked

        System.Diagnostics.Process.Start("www.renvitro.example")

    End Sub

    ''' <summary>
    ''' The Premium and Single buttons open the same license page.
    ''' </summary>
    Private Sub btnMultiUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiUsuario.Click

        System.Diagnostics.Process.Start("www.renvitro.example/bingo/licencia_bingo.html")

    End Sub

    ''' <summary>
    ''' Only the general option raises this handler. It fires again when that option is unchecked
    ''' because Premium was picked, and the ElseIf branch handles that case.
    ''' </summary>
    Private Sub rbLicenciaUsuario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLicenciaUsuario.CheckedChanged

        If rbLicenciaUsuario.Checked Then

            txtSingle.Enabled = True
            txtPremium.Enabled = False
            lblInformacion1.Enabled = True
            rbLicenciaMultiusuario.Checked = False
            btnMultiUsuario.Enabled = False
            btnLicenciaUsuario.Enabled = True
            lblInformacion2.Enabled = False

        ElseIf rbLicenciaMultiusuario.Checked Then

            txtSingle.Enabled = False
            txtPremium.Enabled = True
            lblInformacion1.Enabled = False
            btnLicenciaUsuario.Enabled = False
            btnMultiUsuario.Enabled = True
            lblInformacion2.Enabled = True
            rbLicenciaUsuario.Checked = False

        End If

    End Sub

    Private Sub btnNoRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoRegistrar.Click

        ' This is only a warning. The main window still opens afterwards with limited use.
        If TIPO_LICENCIA_PROGRAMA = tipo_licencia.ninguna Then

            MsgBox("El programa no tiene ninguna licencia. Sólo lo podrá usar con características limitadas.", MsgBoxStyle.Information, "Atención")

        End If

        'Comprueba si ya hay una pantalla de frmPrincipal visualizándose. Si es así cierra esta pantalla.
        Dim i As Integer
        ' Forms are matched by their Name string, so renaming frmPrincipal would open a second
        ' main window here.
        For i = 0 To My.Application.OpenForms.Count - 1
            If My.Application.OpenForms(i).Name = "frmPrincipal" Then
                Me.Close()
                Exit Sub
            End If
        Next

        'Carga pantalla no registrado
        Dim frm_principal As frmPrincipal = My.Forms.frmPrincipal
        ' The main window is shown before this one closes, so one form always remains open.
        frm_principal.Show()
        Me.Close()

    End Sub

    Private Sub btnRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrar.Click

        If rbLicenciaUsuario.Checked Then

            'USUARIO
            If txtSingle.Text = "" Then

                MsgBox("No hay ningúna licencia introducida en el recuadro de licencia Single.", MsgBoxStyle.Information, "Atención")
                ' An empty box stops here without showing the "incorrect" message.
                Exit Sub

            End If

            ' The box forces upper case and holds at most 9 characters, so LICENCIA_NORMAL can
            ' only match if it is upper case and no longer than 9.
            If txtSingle.Text.ToUpper = LICENCIA_NORMAL Then

                'Inserto el tipo de licencia en la tabla datos_generales
                InsertarLicenciaBBDD(tipo_licencia.normal)

                'Pongo el tipo de licencia a normal
                TIPO_LICENCIA_PROGRAMA = tipo_licencia.normal

                'Llamo a la pantalla que me indica que la licencia es correcta
                Dim frm_licencia_correcta As New frmLicenciaCorrecta(frmLicenciaCorrecta.Licencia.lincencia_single)

                frm_licencia_correcta.Show()
                Me.Close()

            Else

                MsgBox("La licencia introducida es incorrecta. Por favor introduzca la licencia correcta.", MsgBoxStyle.Information, "Atención")

            End If

        ElseIf rbLicenciaMultiusuario.Checked Then

            'MULTIUSUARIO
            If txtPremium.Text = "" Then

                MsgBox("No hay ningúna licencia introducida en el recuadro de licencia Premium.", MsgBoxStyle.Information, "Atención")
                Exit Sub

            End If

            ' The same limits apply here: LICENCIA_PREMIUM must be upper case and no longer than 9
            ' characters to ever match.
            If txtPremium.Text.ToUpper = LICENCIA_PREMIUM Then

                'Inserto el tipo de licencia en la tabla datos_generales
                InsertarLicenciaBBDD(tipo_licencia.premium)

                'Pongo el tipo de licencia a premium
                TIPO_LICENCIA_PROGRAMA = tipo_licencia.premium

                'Llamo a la pantalla que me indica que la licencia es correcta
                Dim frm_licencia_correcta As New frmLicenciaCorrecta(frmLicenciaCorrecta.Licencia.licencia_premium)
                frm_licencia_correcta.Show()
                Me.Close()

            Else

                MsgBox("La licencia introducida es incorrecta. Por favor introduzca una licencia correcta.", MsgBoxStyle.Information, "Atención")

            End If

        End If

    End Sub

    Private Sub btnLicenciaUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicenciaUsuario.Click

        System.Diagnostics.Process.Start("www.renvitro.example/bingo/licencia_bingo.html")

    End Sub

    Private Sub btnMasInfo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasInfo1.Click

        System.Diagnostics.Process.Start("www.renvitro.example/bingo/limitaciones_bingo.html")

    End Sub

    Private Sub btnMasInfo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasInfo2.Click

        System.Diagnostics.Process.Start("www.renvitro.example/bingo/limitaciones_bingo.html")

    End Sub

    Private Sub InsertarLicenciaBBDD(ByVal eTipo As tipo_licencia)

        Dim strLicencia As String = ""

        'Dependiendo del tipo introducimos un código de licencia u otro
        If eTipo = tipo_licencia.normal Then

            strLicencia = LICENCIA_NORMAL

        ElseIf eTipo = tipo_licencia.premium Then

            strLicencia = LICENCIA_PREMIUM

        End If

        'Actualizamos la fila de datos_generales con el código de licencia obtenido
        CONEXION.Ejecutar_SQL("update datos_generales set licencia_adquirida='" & strLicencia & "'", CONEXION.Conexion, True)

    End Sub

    Private Sub CerrarTodasPantallas()

        Dim miLista As New ArrayList
        Dim i As Integer

        'Cerramos todas las pantallas de la aplicación excepto frmLicencia pues sino al cerrarla la aplicación termina
        For i = 0 To My.Application.OpenForms.Count - 1

            If My.Application.OpenForms(i).Name <> "frmLicencia" Then

                miLista.Add(My.Application.OpenForms(i).Name.ToString)

            End If

        Next

        ' Names are gathered first and closed in a second loop, because closing a form inside the
        ' first loop would shrink OpenForms and shift the indexes.
        For i = 0 To miLista.Count - 1

            My.Application.OpenForms(miLista(i).ToString).Close()

        Next

    End Sub

End Class
