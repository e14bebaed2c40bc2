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
            f.Dispose()
        Next
        Dim cCarpeta As String = IO.Path.Combine(IO.Path.GetTempPath, "pcbingo-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(cCarpeta)
        For Each cFichero As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If {".mdb", ".jpg", ".wav"}.Contains(IO.Path.GetExtension(cFichero)) Then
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
    ''' contesta con eRespuesta.
    ''' </summary>
    Public Function Mensajes(ByVal oAccion As Action, Optional ByVal eRespuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim aTextos As New List(Of String)
        Dim tVigilante As New Timer With {.Interval = 50}
        AddHandler tVigilante.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                            If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                                                aTextos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                                f.DialogResult = eRespuesta
                                            End If
                                        Next
                                    End Sub
        tVigilante.Start()
        Try
            oAccion()
        Finally
            tVigilante.Stop()
            tVigilante.Dispose()
        End Try
        Return aTextos
    End Function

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
