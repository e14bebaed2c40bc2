' Stand-in for System.Data.OleDb (Access through Jet), which Mono does not implement. It keeps
' only the members Pc Bingo calls and does the real work on an SQLite file through
' Mono.Data.Sqlite: the connection string's Data Source names that file.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly oSqlite As SqliteConnection

        ''' <summary>
        ''' Only Data Source is used. A missing file fails to open, as it does with Jet.
        ''' </summary>
        Public Sub New(ByVal cConnectionString As String)
            Dim cFichero As String = ""
            For Each cParte As String In cConnectionString.Split(";"c)
                Dim nIgual As Integer = cParte.IndexOf("="c)
                If nIgual > 0 AndAlso cParte.Substring(0, nIgual).Trim.ToLower = "data source" Then
                    cFichero = cParte.Substring(nIgual + 1).Trim
                End If
            Next
            oSqlite = New SqliteConnection("Data Source=" & cFichero & ";FailIfMissing=True")
        End Sub

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return oSqlite
            End Get
        End Property

        Public Sub Open()
            oSqlite.Open()
        End Sub

        Public Sub Close()
            oSqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly oComando As SqliteCommand

        Friend Sub New(ByVal oComandoSqlite As SqliteCommand)
            oComando = oComandoSqlite
        End Sub

        ''' <summary>
        ''' As with OleDb, parameters are bound by position to the ? marks; the name is not used.
        ''' </summary>
        Public Sub AddWithValue(ByVal cNombre As String, ByVal oValor As Object)
            oComando.Parameters.Add(New SqliteParameter With {.Value = oValor})
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly oComando As SqliteCommand

        Public Sub New(ByVal cSQL As String, ByVal oConexion As OleDbConnection)
            oComando = New SqliteCommand(cSQL, oConexion.Sqlite)
            Parameters = New OleDbParameterCollection(oComando)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return oComando.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(oComando.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly oLector As SqliteDataReader

        Friend Sub New(ByVal oLectorSqlite As SqliteDataReader)
            oLector = oLectorSqlite
        End Sub

        Public Function Read() As Boolean
            Return oLector.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal nColumna As Integer) As Object
            Get
                Return oLector.GetValue(nColumna)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal cColumna As String) As Object
            Get
                Return oLector.GetValue(oLector.GetOrdinal(cColumna))
            End Get
        End Property

        Public Sub Close()
            oLector.Close()
        End Sub
    End Class

End Namespace
