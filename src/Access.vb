Imports System.Data.OleDb

Namespace Global.Access

    ''' <summary>
    ''' Acceso a la base de datos Access del programa a través de OLE DB.
    ''' </summary>
    Public Class Access

        Public Enum TipoDeValores
            Cadena
            Numérico
        End Enum

        Private oConexion As OleDbConnection
        Private nNumeroRegistrosDevueltos As Integer

        ''' <summary>
        ''' La conexión abierta por AbrirConexion.
        ''' </summary>
        Public ReadOnly Property Conexion() As OleDbConnection
            Get
                Return oConexion
            End Get
        End Property

        ''' <summary>
        ''' Número de filas que devolvió la última consulta de Ejecutar_SQL.
        ''' </summary>
        Public ReadOnly Property NumeroRegistrosDevueltos() As Integer
            Get
                Return nNumeroRegistrosDevueltos
            End Get
        End Property

        ''' <summary>
        ''' Abre el fichero cNombreBBDD de la carpeta del programa con su contraseña. Devuelve False si
        ''' no se puede abrir.
        ''' </summary>
        Public Function AbrirConexion(ByVal nTipoConexion As Integer, ByVal cNombreBBDD As String, ByVal cContraseña As String) As Boolean
            Try
                oConexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Pc_Bingo.General.DIRECTORIO_PROGRAMA, cNombreBBDD) & ";Jet OLEDB:Database Password=" & cContraseña)
                oConexion.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Ejecuta la sentencia cSQL. Una consulta devuelve su lector y deja en NumeroRegistrosDevueltos
        ''' cuántas filas trae; cualquier otra sentencia se ejecuta una vez y devuelve Nothing.
        ''' </summary>
        Public Function Ejecutar_SQL(ByVal cSQL As String, ByVal oConexionBBDD As OleDbConnection, ByVal bDevolverRegistros As Boolean) As OleDbDataReader
            Dim oComando As New OleDbCommand(cSQL, oConexionBBDD)

            nNumeroRegistrosDevueltos = 0
            If Not cSQL.TrimStart.ToLower.StartsWith("select") Then
                oComando.ExecuteNonQuery()
                Return Nothing
            End If

            Dim drContar As OleDbDataReader = oComando.ExecuteReader()
            While drContar.Read
                nNumeroRegistrosDevueltos += 1
            End While
            drContar.Close()

            Return oComando.ExecuteReader()
        End Function

        Public Sub InsertarRegistro(ByVal oConexionBBDD As OleDbConnection, ByVal cTabla As String, ByVal aCampos As ArrayList, ByVal aValores As ArrayList, ByVal aTipos As ArrayList)
            Dim aMarcas As New ArrayList
            For i As Integer = 0 To aCampos.Count - 1
                aMarcas.Add("?")
            Next
            EjecutarConValores(oConexionBBDD, "insert into " & cTabla & " (" & String.Join(",", aCampos.ToArray) & ") values (" & String.Join(",", aMarcas.ToArray) & ")", aValores, aTipos)
        End Sub

        Public Sub ModificarRegistros(ByVal oConexionBBDD As OleDbConnection, ByVal cTabla As String, ByVal aCampos As ArrayList, ByVal aValores As ArrayList, ByVal aTipos As ArrayList, ByVal cCondicion As String)
            Dim aAsignaciones As New ArrayList
            For i As Integer = 0 To aCampos.Count - 1
                aAsignaciones.Add(aCampos(i).ToString & "=?")
            Next
            EjecutarConValores(oConexionBBDD, "update " & cTabla & " set " & String.Join(",", aAsignaciones.ToArray) & " where " & cCondicion, aValores, aTipos)
        End Sub

        Public Sub EliminarRegistros(ByVal oConexionBBDD As OleDbConnection, ByVal cTabla As String, ByVal cCondicion As String)
            Ejecutar_SQL("delete from " & cTabla & " where " & cCondicion, oConexionBBDD, False)
        End Sub

        Private Sub EjecutarConValores(ByVal oConexionBBDD As OleDbConnection, ByVal cSQL As String, ByVal aValores As ArrayList, ByVal aTipos As ArrayList)
            Dim oComando As New OleDbCommand(cSQL, oConexionBBDD)
            For i As Integer = 0 To aValores.Count - 1
                If aTipos(i) = TipoDeValores.Cadena Then
                    oComando.Parameters.AddWithValue("?", aValores(i).ToString)
                Else
                    oComando.Parameters.AddWithValue("?", CDec(aValores(i)))
                End If
            Next
            oComando.ExecuteNonQuery()
        End Sub

    End Class

End Namespace
