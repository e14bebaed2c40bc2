Imports System.Data.Oledb

Module Sorteo

    Private nTiempoAntesSorteo, nTiempoEntreBolas, nBolaAnterior, nBolasExtraidas, nPorcentajeLinea As Integer
    Private bSorteoActivo, bSonido,bAvisaPremio,bJugarDinero As Boolean
    Private dDineroJugado As Decimal
    ''' <summary>
    ''' These module fields hold a single draw state shared by the whole program. Replacing a list
    ''' through its property leaves earlier references pointing at the old list.
    ''' </summary>
    Private aNumerosSorteo As New Collections.ArrayList
    Private aBolasEnVerde As New Collections.ArrayList
    ''' <summary>
    ''' The generator is created once, when the module is first used. Assigning SORTEO replaces it
    ''' for every later draw.
    ''' </summary>
    Private oSorteo As New Random

    ''' <summary>
    ''' Val True si el sorteo esta activo
    ''' </summary>
    Public Property SORTEO_ACTIVO()
        Get
            Return bSorteoActivo
        End Get
        Set(ByVal value)
            ' The property has no declared type, so the value is converted to Boolean at run time.
            ' Nothing gives False, and text that is not a Boolean throws.
            bSorteoActivo = value
        End Set
    End Property

    ''' <summary>
    ''' Objeto de tipo Random, para generar las bolas bingueras
    ''' </summary>
    Property SORTEO() As Random
        Get
            Return oSorteo
        End Get
        Set(ByVal value As Random)
            oSorteo = value
        End Set
    End Property

    ''' <summary>
    ''' Numeros extraidos en el sorteo
    ''' </summary>
    Property NUMEROS_SORTEO() As Collections.ArrayList
        Get
            Return aNumerosSorteo
        End Get
        Set(ByVal value As Collections.ArrayList)
            aNumerosSorteo = value
        End Set
    End Property

    ''' <summary>
    ''' Tiempo de espera en segundos, hasta que realiza el sorteo de la bola
    ''' </summary>
    Property TIEMPO_ANTES_SORTEO() As Integer
        Get
            Return nTiempoAntesSorteo
        End Get
        Set(ByVal value As Integer)
            nTiempoAntesSorteo = value
        End Set
    End Property

    ''' <summary>
    ''' Tiempo en segundos que pasa desde la extraccion de una bola, hasta que comienza el sorteo de otra nueva
    ''' </summary>
    Property TIEMPO_ENTRE_BOLAS() As Integer
        Get
            Return nTiempoEntreBolas
        End Get
        Set(ByVal value As Integer)
            nTiempoEntreBolas = value
        End Set
    End Property

    ''' <summary>
    ''' Propiedad que indica si el sorteo se jura sonado o no
    ''' </summary>
    Public Property SONIDO() As Boolean
        Get
            Return bSonido
        End Get
        Set(ByVal value As Boolean)
            bSonido = value
        End Set
    End Property

    ''' <summary>
    ''' Valor del ultimo numero extraido, cuando se esta en turno del sorteado
    ''' </summary>
    Public Property BOLA_ANTERIOR() As Integer
        Get
            Return nBolaAnterior
        End Get
        Set(ByVal value As Integer)
            nBolaAnterior = value
        End Set
    End Property

    ''' <summary>
    ''' Posiciones de las bolas que se han extraido en el sorteo
    ''' </summary>
    Public Property BOLAS_EXTRAIDAS() As Integer
        Get
            Return nBolasExtraidas
        End Get
        Set(ByVal value As Integer)
            nBolasExtraidas = value
        End Set
    End Property

    ''' <summary>
    ''' Val true, si debe avisarse de los premios que los cartones ganan, false en caso contrario
    ''' </summary>
    Public Property AVISA_PREMIO() As Boolean
        Get
            Return bAvisaPremio
        End Get
        Set(ByVal value As Boolean)
            bAvisaPremio = value
        End Set
    End Property

    ''' <summary>
    ''' Val true si se juega con dinero, false en caso contrario
    ''' </summary>
    Public Property JUGAR_DINERO() As Boolean
        Get
            Return bJugarDinero
        End Get
        Set(ByVal value As Boolean)
            bJugarDinero = value
        End Set
    End Property

    ''' <summary>
    ''' Dinero jugado a repartir cuando se gana los premios de un sorteo
    ''' </summary>
    Public Property DINERO_JUGADO() As Decimal
        Get
            Return dDineroJugado
        End Get
        Set(ByVal value As Decimal)
            dDineroJugado = value
        End Set
    End Property

    ''' <summary>
    ''' Porcentaje de premio reservado al primero de linea
    ''' </summary>
    Public Property PORCENTAJE_PREMIO_LINEA() As Integer
        Get
            Return nPorcentajeLinea
        End Get
        Set(ByVal value As Integer)
            nPorcentajeLinea = value
        End Set
    End Property

    ''' <summary>
    ''' Bolas que estan en verde
    ''' </summary>
    Public Property BOLAS_EN_VERDE() As Collections.ArrayList
        Get
            Return aBolasEnVerde
        End Get
        Set(ByVal value As Collections.ArrayList)
            aBolasEnVerde = value
        End Set
    End Property

    ''' <summary>
    ''' Retorna el tiempo que pasa desde que el juego acaba, hasta que comienza el siguiente partido
    ''' </summary>
    Public Function TiempoAntesPartida() As Integer

        Dim nTiempo As Integer

        Try
            Dim drResultado As OleDbDataReader = CONEXION.Ejecutar_SQL("select tiempo_antes_comienzo from configuracion", _
                                                                            CONEXION.Conexion, True)

            ' Every row is read and the last one wins. With no rows the result stays 0.
            While drResultado.Read

                ' The column value is converted to Integer at run time. NULL or non-numeric text
                ' throws, the Catch shows the message, and 0 is returned.
                nTiempo = drResultado.Item("tiempo_antes_comienzo")

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|EstablecerTiempoAntesPartida", MsgBoxStyle.Critical, "Error")
        End Try

        ' The property is written even after an error, so a failed read leaves it at 0.
        TIEMPO_ANTES_SORTEO = nTiempo

        Return nTiempo

    End Function

    ''' <summary>
    ''' retorna el tiempo en segundos que pasa desde la extraccion de una bola, hasta que se extrae la siguiente
    ''' </summary>
    Public Function TiempoEntreBolas() As Integer

        Dim nTiempo As Integer

        Try
            Dim drResultado As OleDbDataReader = CONEXION.Ejecutar_SQL("select tiempo_entre_bolas from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                nTiempo = drResultado.Item("tiempo_entre_bolas")

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|TiempoEntreBolas", MsgBoxStyle.Critical, "Error")
        End Try

        ' The property is written even after an error, so a failed read leaves it at 0.
        TIEMPO_ENTRE_BOLAS = nTiempo

        Return nTiempo

    End Function

    ''' <summary>
    ''' Indica si el bingo, tiene sonido o no activado
    ''' </summary>
    Public Function EstablecerTieneSonido() As Boolean


        Try
            Dim drResultado As OleDbDataReader = CONEXION.Ejecutar_SQL("select sonido from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                ' Only the exact text "S" turns sound on. Text such as "s" or "S ", and NULL, all
                ' give False. When no row is read, SONIDO keeps its earlier value.
                If drResultado.Item("sonido").ToString = "S" Then
                    SONIDO = True
                Else
                    SONIDO = False
                End If

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|EstablecerTieneSonido", MsgBoxStyle.Critical, "Error")
        End Try

        Return SONIDO

    End Function

    ''' <summary>
    ''' Retorna un valor que indica si se debe jugar o no con dinero
    ''' </summary>
    Public Function JugarConDinero() As Boolean

        Try
            Dim drResultado As OleDb.OleDbDataReader = CONEXION.Ejecutar_SQL("select jugar_dinero from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                ' Only the exact text "S" enables money play. Any other text, or NULL, gives
                ' False. When no row is read, JUGAR_DINERO keeps its earlier value.
                If drResultado.Item("jugar_dinero").ToString = "S" Then
                    JUGAR_DINERO = True
                Else
                    JUGAR_DINERO = False
                End If

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|JugarConDinero", MsgBoxStyle.Critical, "Error")
        End Try

        Return JUGAR_DINERO

    End Function

    ''' <summary>
    ''' retorna un valor que indica si debe avisarse de los premios ganados
    ''' </summary>
    Public Function AvisarPremioGanado() As Boolean

        Dim bResultado As Boolean

        Try
            Dim drResultado As OleDb.OleDbDataReader = CONEXION.Ejecutar_SQL("select avisar_premio from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                If drResultado.Item("avisar_premio").ToString = "S" Then
                    AVISA_PREMIO = bResultado
                    bResultado = True
                Else
                    AVISA_PREMIO = bResultado
                    bResultado = False
                End If

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|AvisarPremioGanado", MsgBoxStyle.Critical, "Error")
        End Try

        ' AVISA_PREMIO always ends equal to the returned value. It is False when no row is read or
        ' the query fails.
        AVISA_PREMIO = bResultado

        Return bResultado

    End Function

    ''' <summary>
    ''' Retorna el dinero jugado para la partida actual, a partir de la configuración de jugadas
    ''' </summary>
    Public Function DineroJugado() As Decimal

        Dim dResultado As Decimal

        Try
            Dim drResultado As OleDb.OleDbDataReader = CONEXION.Ejecutar_SQL("select dinero_jugado from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                ' The column value is converted to Decimal at run time. NULL throws, and then 0 is
                ' returned and also stored in DINERO_JUGADO.
                dResultado = drResultado.Item("dinero_jugado")

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|AvisarPremioGanado", MsgBoxStyle.Critical, "Error")
        End Try

        DINERO_JUGADO = dResultado

        Return dResultado

    End Function

    ''' <summary>
    ''' Retorna el porcentaje que se destina al premio primero de linea, para el tipo de partida seleccionado
    ''' </summary>
    Public Function PorcentajePrimeroLinea() As Integer

        Dim nResultado As Integer

        Try
            Dim drResultado As OleDb.OleDbDataReader = CONEXION.Ejecutar_SQL("select porcentaje_linea from configuracion", _
                                                                            CONEXION.Conexion, True)

            While drResultado.Read

                ' CInt rounds the decimal half to even, so 12.5 becomes 12 and 13.5 becomes 14. A
                ' NULL column fails the conversion, and the result stays 0.
                nResultado = CInt(CDec(drResultado.Item("porcentaje_linea")))

            End While
            drResultado.Close()
        Catch ex As Exception
            MsgBox(ex.Message & "|PorcentajePrimeroLinea", MsgBoxStyle.Critical, "Error")
        End Try

        PORCENTAJE_PREMIO_LINEA = nResultado

        Return nResultado

    End Function

End Module
