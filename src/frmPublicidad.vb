''' <summary>
''' Se abre junto a frmLicencia cuando el programa no tiene licencia, e indica dónde obtenerla.
''' </summary>
Public Class frmPublicidad

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
