' Holds the form state that its event code shares: WithEvents fields that let the Handles clauses
' bind two toolbar buttons, and the backing flags for CARGA_FORMULARIO and RELLENAR_DATOS_CARTON.
' Dispose frees the component container before the base form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCartones
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tsbGenerador As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEliminar As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Starts False, so the cell handlers ignore events until the form is first shown.
    ''' </summary>
    Private bCargaFormulario As Boolean = False
    Private bRellenarDatosCarton As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
