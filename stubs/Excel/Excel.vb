' Stand-in for Microsoft.Office.Interop.Excel: Excel itself is a host program that can't be had
' here. It keeps only the members Pc Bingo calls to print its cards. No Excel file is parsed or
' written: the workbook must exist, its sheet starts empty, and PrintOut writes the sheet's filled
' cells as plain text to a .txt file beside the workbook, so the printed page can be read.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Private ReadOnly oLibros As New Workbooks(Me)

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return oLibros
            End Get
        End Property

        Public Property ActiveWorkbook() As Workbook

        Public Sub Quit()
            ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly oAplicacion As Application

        Friend Sub New(ByVal oAplicacionExcel As Application)
            oAplicacion = oAplicacionExcel
        End Sub

        Public Function Open(ByVal cFichero As String) As Workbook
            If Not IO.File.Exists(cFichero) Then Throw New IO.FileNotFoundException("No se encuentra el libro " & cFichero, cFichero)
            oAplicacion.ActiveWorkbook = New Workbook(cFichero)
            Return oAplicacion.ActiveWorkbook
        End Function
    End Class

    Public Class Workbook
        Public Sub New(ByVal cFichero As String)
            ActiveSheet = New Worksheet(IO.Path.ChangeExtension(cFichero, ".txt"))
        End Sub

        Public ReadOnly Property ActiveSheet() As Worksheet

        Public Sub Close(ByVal bGuardarCambios As Boolean)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly cFicheroImpresion As String
        Private ReadOnly oCeldas As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))

        Friend Sub New(ByVal cFichero As String)
            cFicheroImpresion = cFichero
        End Sub

        Public Property Cells(ByVal nFila As Integer, ByVal nColumna As Integer) As Object
            Get
                If Not oCeldas.ContainsKey(nFila) OrElse Not oCeldas(nFila).ContainsKey(nColumna) Then Return Nothing
                Return oCeldas(nFila)(nColumna)
            End Get
            Set(ByVal oValor As Object)
                If Not oCeldas.ContainsKey(nFila) Then oCeldas(nFila) = New SortedDictionary(Of Integer, Object)
                oCeldas(nFila)(nColumna) = oValor
            End Set
        End Property

        ''' <summary>
        ''' Una línea por fila con contenido; las celdas van separadas por tabuladores, cada una en su
        ''' columna.
        ''' </summary>
        Public Sub PrintOut()
            Dim oTexto As New Text.StringBuilder
            For Each oFila In oCeldas
                Dim aColumnas(oFila.Value.Keys.Max - 1) As String
                For Each oCelda In oFila.Value
                    aColumnas(oCelda.Key - 1) = CStr(oCelda.Value)
                Next
                oTexto.AppendLine(String.Join(vbTab, aColumnas))
            Next
            IO.File.WriteAllText(cFicheroImpresion, oTexto.ToString)
        End Sub
    End Class

End Namespace
