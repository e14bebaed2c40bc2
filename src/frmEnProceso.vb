''' <summary>
''' Fills the shared NUMEROS_SORTEO list with the numbers 1 to 90 in random order, then closes
''' itself. Load starts the draw right away. The closing handler turns the cancel flag into the
''' dialog result, so the caller gets OK only when the draw finished.
''' </summary>
Public Class frmEnProceso


    Private bCancelado As Boolean
    Private Property CANCELADO() As Boolean
        Get
            Return bCancelado
        End Get
        Set(ByVal value As Boolean)
            bCancelado = value
        End Set
    End Property

    Private Sub frmEnProceso_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bCancelado Then
            DialogResult = DialogResult.Cancel
        Else
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub frmEnProceso_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts as True, so closing before the draw finishes, or after an error, reports Cancel.
        CANCELADO = True
        pgProgreso.Value = 0
        pgProgreso.Maximum = 90
        SortearNumeros()
    End Sub

    Private Sub SortearNumeros()

        Dim intNumero As Integer
        Try
            NUMEROS_SORTEO.Clear()

            Do While NUMEROS_SORTEO.Count < 90
                ' The upper bound 91 is exclusive, giving 1 to 90. Repeats are skipped, so the
                ' loop ends only when all 90 are drawn.
                intNumero = Sorteo.SORTEO.Next(1, 91)
                If Not NUMEROS_SORTEO.Contains(intNumero) Then
                    NUMEROS_SORTEO.Add(intNumero)
                    ' Moves only for new numbers, so the bar reaches its Maximum of 90 together
                    ' with the list.
                    pgProgreso.Value += 1
                End If
            Loop

            Me.CANCELADO = False

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message & "|Sorteo", MsgBoxStyle.Critical, "Error")
            Me.CANCELADO = True
        End Try

    End Sub

End Class
