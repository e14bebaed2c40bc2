Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lo que comparten las pruebas: una copia nueva de bg.mdb para cada una, y los mensajes (MsgBox)
''' que el programa muestra, que se leen y se contestan en lugar de esperar un clic.
''' </summary>
Module Ayudante

    ''' <summary>
    ''' Copia bg.mdb a una carpeta nueva, la toma como carpeta del programa, se conecta a ella y
    ''' carga la configuración como al arrancar.
    ''' </summary>
    Public Sub PrepararBBDD(Optional ByVal eLicencia As tipo_licencia = tipo_licencia.ninguna)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf f Is frmPrincipal Then CType(f, frmPrincipal).tTiempoEntreBolas.Enabled = False
            f.Dispose()
        Next
        Dim cCarpeta As String = IO.Path.Combine(IO.Path.GetTempPath, "pcbingo-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(cCarpeta)
        For Each cFichero As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If {".mdb", ".jpg", ".wav", ".xls"}.Contains(IO.Path.GetExtension(cFichero)) Then
                IO.File.Copy(cFichero, IO.Path.Combine(cCarpeta, IO.Path.GetFileName(cFichero)))
            End If
        Next
        DIRECTORIO_PROGRAMA = cCarpeta
        DIRECTORIO_IMAGEN_BOLA_ROJA = IO.Path.Combine(cCarpeta, "bola_roja.jpg")
        DIRECTORIO_IMAGEN_BOLA_VERDE = IO.Path.Combine(cCarpeta, "bola_verde.jpg")
        NOMBRE_BBDD = "bg.mdb"
        Dim oConexion As New Access.Access
        Assert.True(ConectarBBDD_Access(oConexion))
        CONEXION = oConexion
        Series.SERIES_EN_JUEGO.Clear()
        Series.CARTONES_EN_JUEGO.Clear()
        CargarValoresConfiguracion()
        TIPO_LICENCIA_PROGRAMA = eLicencia
    End Sub

    ''' <summary>
    ''' Ejecuta la acción y devuelve el texto de cada MsgBox que aparece mientras tanto; cada uno se
    ''' contesta con eRespuesta. Si se nombra una pantalla, oEnPantalla actúa sobre ella una vez, en
    ''' cuanto se abre (para las que se abren con ShowDialog).
    ''' </summary>
    Public Function Mensajes(ByVal oAccion As Action, Optional ByVal eRespuesta As DialogResult = DialogResult.OK, _
                             Optional ByVal cPantalla As String = Nothing, Optional ByVal oEnPantalla As Action(Of Form) = Nothing) As List(Of String)
        Dim aTextos As New List(Of String)
        Dim bAtendida As Boolean = False
        Dim tVigilante As New Timer With {.Interval = 50}
        AddHandler tVigilante.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                            If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                                                aTextos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                                f.DialogResult = eRespuesta
                                            End If
                                        Next
                                    End Sub
        ' Otro temporizador para la pantalla: mientras uno atiende su evento, Mono no lo vuelve a
        ' lanzar, y los mensajes que abra la pantalla los contesta el primero.
        Dim tPantalla As New Timer With {.Interval = 50}
        AddHandler tPantalla.Tick, Sub()
                                       Dim oPantalla As Form = If(cPantalla Is Nothing, Nothing, Abierta(cPantalla))
                                       If Not bAtendida AndAlso oPantalla IsNot Nothing AndAlso oPantalla.Visible Then
                                           bAtendida = True
                                           oEnPantalla(oPantalla)
                                       End If
                                   End Sub
        tVigilante.Start()
        tPantalla.Start()
        Try
            oAccion()
        Finally
            tVigilante.Dispose()
            tPantalla.Dispose()
        End Try
        Return aTextos
    End Function

    ''' <summary>
    ''' Pone los 27 números de un cartón (0 es una casilla en blanco), en el orden de sus casillas.
    ''' </summary>
    Public Sub EscribirCarton(ByVal nIdSerie As Integer, ByVal nCarton As Integer, ByVal aNumeros As Integer())
        Dim aCasillas As New List(Of String)
        For i As Integer = 1 To 27
            aCasillas.Add("casilla" & i & "=" & aNumeros(i - 1))
        Next
        CONEXION.Ejecutar_SQL("update numeros_cartones set " & String.Join(",", aCasillas) & " where id_serie=" & nIdSerie & " and numero_carton=" & nCarton, CONEXION.Conexion, True)
    End Sub

    ''' <summary>
    ''' Un cartón de 15 números: la casilla de la línea l y la columna c lleva (c-1)*10+l, salvo 12
    ''' casillas en blanco (0), cuatro en cada línea.
    ''' </summary>
    Public Function CartonDePrueba() As Integer()
        Dim aNumeros(26) As Integer
        For nColumna As Integer = 1 To 9
            For nLinea As Integer = 1 To 3
                aNumeros((nColumna - 1) * 3 + nLinea - 1) = If((nColumna + nLinea) Mod 2 = 0 AndAlso nColumna < 9, 0, (nColumna - 1) * 10 + nLinea)
            Next
        Next
        Return aNumeros
    End Function

    ''' <summary>
    ''' Los números de una línea del cartón de prueba.
    ''' </summary>
    Public Function LineaDePrueba(ByVal nLinea As Integer) As Integer()
        Dim aCarton As Integer() = CartonDePrueba()
        Return Enumerable.Range(0, 9).Select(Function(c) aCarton(c * 3 + nLinea - 1)).Where(Function(n) n <> 0).ToArray
    End Function

    Public Sub Pulsar(ByVal oControl As Control)
        oControl.GetType.GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Atiende los eventos de las pantallas hasta que se cumple la condición, o como mucho nSegundos.
    ''' </summary>
    Public Function Esperar(ByVal oCondicion As Func(Of Boolean), Optional ByVal nSegundos As Integer = 20) As Boolean
        Dim dLimite As Date = Now.AddSeconds(nSegundos)
        While Not oCondicion() AndAlso Now < dLimite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return oCondicion()
    End Function

    Public Function Abierta(ByVal cNombre As String) As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = cNombre AndAlso Not f.IsDisposed)
    End Function

End Module

Module AyudantePrincipal

    ''' <summary>
    ''' Abre la pantalla principal como lo hace el programa sin licencia: desde frmLicencia, con
    ''' 'No registrar'.
    ''' </summary>
    Public Function AbrirPrincipal() As frmPrincipal
        Dim oLicencia As New frmLicencia
        oLicencia.Show()
        Mensajes(Sub() oLicencia.btnNoRegistrar.PerformClick())
        Return CType(Abierta("frmPrincipal"), frmPrincipal)
    End Function

    ''' <summary>
    ''' Un paso del temporizador del sorteo, sin esperar su intervalo.
    ''' </summary>
    Public Sub PasoDelSorteo(ByVal oPrincipal As frmPrincipal)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oPrincipal.tTiempoEntreBolas, {EventArgs.Empty})
    End Sub

End Module
