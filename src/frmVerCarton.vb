Public Class frmVerCarton
    Private nId_Serie As Integer
    Private nCarton As Integer
    Private nLinea As Integer
    Private bEsBingo As Boolean

    'Constructor que pide al forma las variables necesarias para cargar el cartón
    Public Sub New(ByVal id_serie As Integer, ByVal Carton As Integer, ByVal linea As Integer, Optional ByVal es_bingo As Boolean = False)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.nId_Serie = id_serie
        Me.nCarton = Carton
        Me.nLinea = linea
        Me.bEsBingo = es_bingo
    End Sub

    Private Sub frmVerCarton_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Dibujar los numeros en el cartón
        CargarCarton()
        lblInformacion.Text = "Nombre de la serie " & Series.ObtenerNombreDeSerie(nId_Serie) & ". Número de cartón: " & nCarton
        txtFocus.Focus()
    End Sub

    Private Sub CargarCarton()
        Dim aNumerosLinea As New ArrayList

        aNumerosLinea = Series.ObtenerNumerosLineaCarton(nId_Serie, nCarton, 1)
        RellenarNumerosCasillas(aNumerosLinea, 1)

        aNumerosLinea = Series.ObtenerNumerosLineaCarton(nId_Serie, nCarton, 2)
        RellenarNumerosCasillas(aNumerosLinea, 2)

        aNumerosLinea = Series.ObtenerNumerosLineaCarton(nId_Serie, nCarton, 3)
        RellenarNumerosCasillas(aNumerosLinea, 3)

        'Marcar las casillas en verde si es línea o bingo ya se ha cantado
        'Ejecuta el código si se trata de un Bingo
        If bEsBingo Then
            Exit Sub
        End If
        'Ejecuta el código si se trata de una línea que ya se ha cantado
        If nLinea > 0 Then
            PonerEnVerdeLinea(nLinea)
        End If
    End Sub

    Private Sub RellenarNumerosCasillas(ByVal aNumeros As ArrayList, ByVal nLinea As Integer)
        'Rellenar los numeros
        Dim snLinea As String = ""
        Dim i As Integer, x As Integer
        With pCarton1.Controls

            i = nLinea
            ' A row of 0 leaves every cell untouched.
            If nLinea <> 0 Then
                ' Cells are numbered down the columns, so row r holds cells r, r+3, ..., r+24. For
                ' row 2 that is txtC1N02, 05, 08, up to 26. aNumeros needs at least 9 items, or
                ' the index fails.
                For x = 1 To 9
                    ' Control names use two digits, so 4 must become "04" for the lookup to find
                    ' txtC1N04.
                    If i < 10 Then
                        snLinea = "0" & i
                    Else : snLinea = i
                    End If
                    .Item("txtC1N" & snLinea).Text = aNumeros(x - 1).ToString
                    i += 3
                Next
            End If


        End With
    End Sub

    ''' <summary>
    ''' Paints the nine cells of one row, following the same r, r+3, ... pattern used to fill it.
    ''' </summary>
    Private Sub PonerEnVerdeLinea(ByVal nLinea As Integer)
        If nLinea = 1 Then
            txtC1N01.BackColor = Color.LightSeaGreen
            txtC1N04.BackColor = Color.LightSeaGreen
            txtC1N07.BackColor = Color.LightSeaGreen
            txtC1N10.BackColor = Color.LightSeaGreen
            txtC1N13.BackColor = Color.LightSeaGreen
            txtC1N16.BackColor = Color.LightSeaGreen
            txtC1N19.BackColor = Color.LightSeaGreen
            txtC1N22.BackColor = Color.LightSeaGreen
            txtC1N25.BackColor = Color.LightSeaGreen
        ElseIf nLinea = 2 Then
            txtC1N02.BackColor = Color.LightSeaGreen
            txtC1N05.BackColor = Color.LightSeaGreen
            txtC1N08.BackColor = Color.LightSeaGreen
            txtC1N11.BackColor = Color.LightSeaGreen
            txtC1N14.BackColor = Color.LightSeaGreen
            txtC1N17.BackColor = Color.LightSeaGreen
            txtC1N20.BackColor = Color.LightSeaGreen
            txtC1N23.BackColor = Color.LightSeaGreen
            txtC1N26.BackColor = Color.LightSeaGreen
        ElseIf nLinea = 3 Then
            txtC1N03.BackColor = Color.LightSeaGreen
            txtC1N06.BackColor = Color.LightSeaGreen
            txtC1N09.BackColor = Color.LightSeaGreen
            txtC1N12.BackColor = Color.LightSeaGreen
            txtC1N15.BackColor = Color.LightSeaGreen
            txtC1N18.BackColor = Color.LightSeaGreen
            txtC1N21.BackColor = Color.LightSeaGreen
            txtC1N24.BackColor = Color.LightSeaGreen
            txtC1N27.BackColor = Color.LightSeaGreen
        End If
    End Sub

    Private Function ComprobarTodosNumerosEstanEnVerde(ByVal aNumerosEnVerde As ArrayList, ByVal aNumerosLineaCarton As ArrayList) As Boolean
        Dim Contador As Integer, i As Integer

        'Comprobar si todos los números de la línea están en el array de números que han salido
        Try
            For i = 0 To aNumerosLineaCarton.Count - 1
                If aNumerosEnVerde.Contains(CInt(aNumerosLineaCarton(i))) Then
                    Contador += 1
                End If
            Next

            'Comprobar los numeros que estén a cero, que indica que a esa línea ya se ha cantado y no está en la lista de números
            For i = 0 To aNumerosLineaCarton.Count - 1
                If aNumerosLineaCarton(i) = 0 Then
                    Contador += 1
                End If
            Next

            If Contador = aNumerosLineaCarton.Count Then
                'todos los numeros de esa linea han salido
                Return True
            End If

            Return False
        Catch ex As Exception
            ' Any error is shown to the user and treated as "not all drawn".
            MsgBox(ex.Message & " |ComprobarTodosNumerosEstanEnVerde", MsgBoxStyle.Critical, "Error")
            Return False
        End Try
    End Function

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
