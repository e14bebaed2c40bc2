' Runs a 90-ball bingo draw. A new game clears NUMEROS_SORTEO and shows frmEnProceso, and the game
' starts only once the list holds 90 numbers; a timer then takes one number per tick, shows it,
' turns its ball green and adds it to BOLAS_EN_VERDE. With AVISA_PREMIO on, each ball triggers a
' line and bingo check over the cards of the series in play, and a prize stops the timer and opens
' frmPremios. Claims from the line and bingo buttons pause the timer in the same way through
' frmCantarPremio. Progress lives in shared values such as BOLAS_EXTRAIDAS, SORTEO_ACTIVO and
' TIEMPO_PARADO, and the setup buttons stay disabled until MostrarFinSorteo.
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrappers over the form fields; ComprobarPremiosCartonesEnJuego uses them to rebuild the
    ''' three parallel prize lists and hand them to frmPremios.
    ''' </summary>
    Private Property SERIES_PREMIO() As ArrayList
        Get
            Return aSeriesPremio
        End Get
        Set(ByVal value As ArrayList)
            aSeriesPremio = value
        End Set
    End Property
    Private Property CARTONES_PREMIADOS() As ArrayList
        Get
            Return aCartonesPremiados
        End Get
        Set(ByVal value As ArrayList)
            aCartonesPremiados = value
        End Set
    End Property
    Private Property TIPO_PREMIO_CARTON() As ArrayList
        Get
            Return aTipoPremioCarton
        End Get
        Set(ByVal value As ArrayList)
            aTipoPremioCarton = value
        End Set
    End Property
    ''' <summary>
    ''' Read only by ComprobarPremiosCartonesEnJuego; a bingo is still detected when this is False.
    ''' </summary>
    Private Property COMPROBAR_LINEA() As Boolean
        Get
            Return bComprobarLinea
        End Get
        Set(ByVal value As Boolean)
            bComprobarLinea = value
        End Set
    End Property
    ''' <summary>
    ''' Clears the previous drawn order and shows frmEnProceso as a modal dialog. This method does
    ''' not decide whether the draw may start; the caller does, by checking how many numbers
    ''' NUMEROS_SORTEO holds afterwards. Any exception is reported in a message box with the method
    ''' name appended and is not rethrown.
    ''' </summary>
    Private Sub SorteoDenumeros()
        Try

            Dim Enproceso As New frmEnProceso()

            ' Cleared before the dialog, so numbers from a previous game never count toward the 90
            ' the caller requires.
            NUMEROS_SORTEO.Clear()
            ' ShowDialog blocks until frmEnProceso closes, and the dialog is then released. Only
            ' Cancel stops here; every other result falls through.
            If Enproceso.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Enproceso.Dispose()
                MsgBox("El sorteo ha sido cancelado por el usuario.", MsgBoxStyle.Exclamation, "Atención")
                Return
            End If
            Enproceso.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message & "|SorteoDenumeros", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
#Region "Bolas"
    ''' <summary>
    ''' Resets the board for a fresh game: it clears the counters and text, shows the drawn-ball
    ''' picture, then walks panelBolas.Controls twice. The first pass gives every PictureBox the red
    ''' ball image and the second gives every Label a red background. Called from the form's Load
    ''' and at the start of each new game.
    ''' </summary>
    Private Sub InicializarBolas()
        ' Counters return to 0 so that BOLAS_EXTRAIDAS indexes NUMEROS_SORTEO from its start
        ' again.
        nBola = 0
        TIEMPO_PARADO = False
        pcBolaSorteada.Visible = True
        pcSorteando.Visible = False
        lblBolaSorteada.Text = ""
        lblBolasExtraidas.Text = ""
        lblBolaSorteada.Text = ""
        lblBolaAnterior.Text = ""
        BOLA_ANTERIOR = 0
        BOLAS_EXTRAIDAS = 0

        Dim lblBola As Label

        For controles = 0 To panelBolas.Controls.Count - 1

            If TypeOf (panelBolas.Controls(controles)) Is PictureBox Then
                Dim Bola As PictureBox
                Bola = panelBolas.Controls(controles)
                ' Each PictureBox gets its own Image loaded from the file, so one file read per
                ' ball on the board, not one shared bitmap. The image it replaces is released.
                If Not Bola.Image Is Nothing Then Bola.Image.Dispose()
                ' Image.FromFile throws if the file cannot be read, and nothing in this method
                ' catches the exception, so it reaches the caller.
                Bola.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_ROJA)
                Bola.Refresh()

            End If

        Next
        ' Labels are recoloured in a separate pass over the same collection; the order of the two
        ' passes does not matter, since each pass touches only one control type.
        For controles = 0 To panelBolas.Controls.Count - 1

            If TypeOf (panelBolas.Controls(controles)) Is Label Then

                lblBola = panelBolas.Controls(controles)
                lblBola.BackColor = Color.Red
            End If

        Next

    End Sub
    ''' <summary>
    ''' Marks one drawn ball on the board by loading the green image into ptBolaN and setting
    ''' lblBolaN's background to green, choosing the pair by the number given; ball 17 changes
    ''' ptBola17 and lblBola17. Numbers outside 1 to 90 match no branch and leave the board
    ''' unchanged. Each call reads the image file afresh, and Refresh repaints at once instead of
    ''' waiting for the next paint message.
    ''' </summary>
    Private Sub CambiarColorBola(ByVal nBola As Integer)
        If nBola = 1 Then
            ptBola1.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola1.BackColor = Color.Green
            ptBola1.Refresh()
        ElseIf nBola = 2 Then
            ptBola2.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola2.BackColor = Color.Green
            ptBola2.Refresh()
        ElseIf nBola = 3 Then
            ptBola3.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola3.BackColor = Color.Green
            ptBola3.Refresh()
        ElseIf nBola = 4 Then
            ptBola4.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola4.BackColor = Color.Green
            ptBola4.Refresh()
        ElseIf nBola = 5 Then
            ptBola5.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola5.BackColor = Color.Green
            ptBola5.Refresh()
        ElseIf nBola = 6 Then
            ptBola6.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola6.BackColor = Color.Green
            ptBola6.Refresh()
        ElseIf nBola = 7 Then
            ptBola7.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola7.BackColor = Color.Green
            ptBola7.Refresh()
        ElseIf nBola = 8 Then
            ptBola8.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola8.BackColor = Color.Green
            ptBola8.Refresh()
        ElseIf nBola = 9 Then
            ptBola9.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola9.BackColor = Color.Green
            ptBola9.Refresh()
        ElseIf nBola = 10 Then
            ptBola10.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola10.BackColor = Color.Green
            ptBola10.Refresh()
        ElseIf nBola = 11 Then
            ptBola11.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola11.BackColor = Color.Green
            ptBola11.Refresh()
        ElseIf nBola = 12 Then
            ptBola12.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola12.BackColor = Color.Green
            ptBola12.Refresh()
        ElseIf nBola = 13 Then
            ptBola13.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola13.BackColor = Color.Green
            ptBola13.Refresh()
        ElseIf nBola = 14 Then
            ptBola14.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola14.BackColor = Color.Green
            ptBola14.Refresh()
        ElseIf nBola = 15 Then
            ptBola15.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola15.BackColor = Color.Green
            ptBola15.Refresh()
        ElseIf nBola = 16 Then
            ptBola16.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola16.BackColor = Color.Green
            ptBola16.Refresh()
        ElseIf nBola = 17 Then
            ptBola17.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola17.BackColor = Color.Green
            ptBola17.Refresh()
        ElseIf nBola = 18 Then
            ptBola18.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola18.BackColor = Color.Green
            ptBola18.Refresh()
        ElseIf nBola = 19 Then
            ptBola19.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola19.BackColor = Color.Green
            ptBola19.Refresh()
        ElseIf nBola = 20 Then
            ptBola20.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola20.BackColor = Color.Green
            ptBola20.Refresh()
        ElseIf nBola = 21 Then
            ptBola21.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola21.BackColor = Color.Green
            ptBola21.Refresh()
        ElseIf nBola = 22 Then
            ptBola22.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola22.BackColor = Color.Green
            ptBola22.Refresh()
        ElseIf nBola = 23 Then
            ptBola23.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola23.BackColor = Color.Green
            ptBola23.Refresh()
        ElseIf nBola = 24 Then
            ptBola24.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola24.BackColor = Color.Green
            ptBola24.Refresh()
        ElseIf nBola = 25 Then
            ptBola25.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola25.BackColor = Color.Green
            ptBola25.Refresh()
        ElseIf nBola = 26 Then
            ptBola26.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola26.BackColor = Color.Green
            ptBola26.Refresh()
        ElseIf nBola = 27 Then
            ptBola27.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola27.BackColor = Color.Green
            ptBola27.Refresh()
        ElseIf nBola = 28 Then
            ptBola28.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola28.BackColor = Color.Green
            ptBola28.Refresh()
        ElseIf nBola = 29 Then
            ptBola29.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola29.BackColor = Color.Green
            ptBola29.Refresh()
        ElseIf nBola = 30 Then
            ptBola30.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola30.BackColor = Color.Green
            ptBola30.Refresh()
        ElseIf nBola = 31 Then
            ptBola31.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola31.BackColor = Color.Green
            ptBola31.Refresh()
        ElseIf nBola = 32 Then
            ptBola32.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola32.BackColor = Color.Green
            ptBola32.Refresh()
        ElseIf nBola = 33 Then
            ptBola33.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola33.BackColor = Color.Green
            ptBola33.Refresh()
        ElseIf nBola = 34 Then
            ptBola34.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola34.BackColor = Color.Green
            ptBola34.Refresh()
        ElseIf nBola = 35 Then
            ptBola35.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola35.BackColor = Color.Green
            ptBola35.Refresh()
        ElseIf nBola = 36 Then
            ptBola36.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola36.BackColor = Color.Green
            ptBola36.Refresh()
        ElseIf nBola = 37 Then
            ptBola37.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola37.BackColor = Color.Green
            ptBola37.Refresh()
        ElseIf nBola = 38 Then
            ptBola38.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola38.BackColor = Color.Green
            ptBola38.Refresh()
        ElseIf nBola = 39 Then
            ptBola39.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola39.BackColor = Color.Green
            ptBola39.Refresh()
        ElseIf nBola = 40 Then
            ptBola40.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola40.BackColor = Color.Green
            ptBola40.Refresh()
        ElseIf nBola = 41 Then
            ptBola41.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola41.BackColor = Color.Green
            ptBola41.Refresh()
        ElseIf nBola = 42 Then
            ptBola42.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola42.BackColor = Color.Green
            ptBola42.Refresh()
        ElseIf nBola = 43 Then
            ptBola43.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola43.BackColor = Color.Green
            ptBola43.Refresh()
        ElseIf nBola = 44 Then
            ptBola44.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola44.BackColor = Color.Green
            ptBola44.Refresh()
        ElseIf nBola = 45 Then
            ptBola45.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola45.BackColor = Color.Green
            ptBola45.Refresh()
        ElseIf nBola = 46 Then
            ptBola46.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola46.BackColor = Color.Green
            ptBola46.Refresh()
        ElseIf nBola = 47 Then
            ptBola47.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola47.BackColor = Color.Green
            ptBola47.Refresh()
        ElseIf nBola = 48 Then
            ptBola48.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola48.BackColor = Color.Green
            ptBola48.Refresh()
        ElseIf nBola = 49 Then
            ptBola49.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola49.BackColor = Color.Green
            ptBola49.Refresh()
        ElseIf nBola = 50 Then
            ptBola50.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola50.BackColor = Color.Green
            ptBola50.Refresh()
        ElseIf nBola = 51 Then
            ptBola51.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola51.BackColor = Color.Green
            ptBola51.Refresh()
        ElseIf nBola = 52 Then
            ptBola52.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola52.BackColor = Color.Green
            ptBola52.Refresh()
        ElseIf nBola = 53 Then
            ptBola53.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola53.BackColor = Color.Green
            ptBola53.Refresh()
        ElseIf nBola = 54 Then
            ptBola54.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola54.BackColor = Color.Green
            ptBola54.Refresh()
        ElseIf nBola = 55 Then
            ptBola55.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola55.BackColor = Color.Green
            ptBola55.Refresh()
        ElseIf nBola = 56 Then
            ptBola56.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola56.BackColor = Color.Green
            ptBola56.Refresh()
        ElseIf nBola = 57 Then
            ptBola57.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola57.BackColor = Color.Green
            ptBola57.Refresh()
        ElseIf nBola = 58 Then
            ptBola58.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola58.BackColor = Color.Green
            ptBola58.Refresh()
        ElseIf nBola = 59 Then
            ptBola59.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola59.BackColor = Color.Green
            ptBola59.Refresh()
        ElseIf nBola = 60 Then
            ptBola60.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola60.BackColor = Color.Green
            ptBola60.Refresh()
        ElseIf nBola = 61 Then
            ptBola61.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola61.BackColor = Color.Green
            ptBola61.Refresh()
        ElseIf nBola = 62 Then
            ptBola62.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola62.BackColor = Color.Green
            ptBola62.Refresh()
        ElseIf nBola = 63 Then
            ptBola63.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola63.BackColor = Color.Green
            ptBola63.Refresh()
        ElseIf nBola = 64 Then
            ptBola64.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola64.BackColor = Color.Green
            ptBola64.Refresh()
        ElseIf nBola = 65 Then
            ptBola65.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola65.BackColor = Color.Green
            ptBola65.Refresh()
        ElseIf nBola = 66 Then
            ptBola66.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola66.BackColor = Color.Green
            ptBola66.Refresh()
        ElseIf nBola = 67 Then
            ptBola67.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola67.BackColor = Color.Green
            ptBola67.Refresh()
        ElseIf nBola = 68 Then
            ptBola68.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola68.BackColor = Color.Green
            ptBola68.Refresh()
        ElseIf nBola = 69 Then
            ptBola69.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola69.BackColor = Color.Green
            ptBola69.Refresh()
        ElseIf nBola = 70 Then
            ptBola70.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola70.BackColor = Color.Green
            ptBola70.Refresh()
        ElseIf nBola = 71 Then
            ptBola71.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola71.BackColor = Color.Green
            ptBola71.Refresh()
        ElseIf nBola = 72 Then
            ptBola72.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola72.BackColor = Color.Green
            ptBola72.Refresh()
        ElseIf nBola = 73 Then
            ptBola73.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola73.BackColor = Color.Green
            ptBola73.Refresh()
        ElseIf nBola = 74 Then
            ptBola74.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola74.BackColor = Color.Green
            ptBola74.Refresh()
        ElseIf nBola = 75 Then
            ptBola75.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola75.BackColor = Color.Green
            ptBola75.Refresh()
        ElseIf nBola = 76 Then
            ptBola76.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola76.BackColor = Color.Green
            ptBola76.Refresh()
        ElseIf nBola = 77 Then
            ptBola77.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola77.BackColor = Color.Green
            ptBola77.Refresh()
        ElseIf nBola = 78 Then
            ptBola78.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola78.BackColor = Color.Green
            ptBola78.Refresh()
        ElseIf nBola = 79 Then
            ptBola79.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola79.BackColor = Color.Green
            ptBola79.Refresh()
        ElseIf nBola = 80 Then
            ptBola80.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola80.BackColor = Color.Green
            ptBola80.Refresh()
        ElseIf nBola = 81 Then
            ptBola81.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola81.BackColor = Color.Green
            ptBola81.Refresh()
        ElseIf nBola = 82 Then
            ptBola82.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola82.BackColor = Color.Green
            ptBola82.Refresh()
        ElseIf nBola = 83 Then
            ptBola83.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola83.BackColor = Color.Green
            ptBola83.Refresh()
        ElseIf nBola = 84 Then
            ptBola84.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola84.BackColor = Color.Green
            ptBola84.Refresh()
        ElseIf nBola = 85 Then
            ptBola85.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola85.BackColor = Color.Green
            ptBola85.Refresh()
        ElseIf nBola = 86 Then
            ptBola86.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola86.BackColor = Color.Green
            ptBola86.Refresh()
        ElseIf nBola = 87 Then
            ptBola87.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola87.BackColor = Color.Green
            ptBola87.Refresh()
        ElseIf nBola = 88 Then
            ptBola88.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola88.BackColor = Color.Green
            ptBola88.Refresh()
        ElseIf nBola = 89 Then
            ptBola89.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola89.BackColor = Color.Green
            ptBola89.Refresh()
        ElseIf nBola = 90 Then
            ptBola90.Image = Image.FromFile(DIRECTORIO_IMAGEN_BOLA_VERDE)
            lblBola90.BackColor = Color.Green
            ptBola90.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Ends the draw, whether after the 90th ball or after a confirmed bingo. It stops the timer,
    ''' clears the active and paused flags, hides the pause label and tells the user. The setup
    ''' buttons are re-enabled only after the message box is closed.
    ''' </summary>
    Private Sub MostrarFinSorteo()
        tTiempoEntreBolas.Enabled = False
        SORTEO_ACTIVO = False
        TIEMPO_PARADO = False
        lblPausa.Visible = False
        MsgBox("El sorteo ha finalizado.", MsgBoxStyle.Information, "Atención")
        HabilitarDeshabilitarBotones(True)
    End Sub
    ''' <summary>
    ''' Turns the four setup buttons on or off together; the draw, pause, prize and help buttons are
    ''' not touched.
    ''' </summary>
    Private Sub HabilitarDeshabilitarBotones(ByVal bHabilitar As Boolean)
        btnConfiguracion.Enabled = bHabilitar
        btnCartones.Enabled = bHabilitar
        btnCartonesSerie.Enabled = bHabilitar
        btnDinero.Enabled = bHabilitar
    End Sub
#End Region

#Region "Sorteo"
    ''' <summary>
    ''' Starts a new game: it stops any running timer, locks the setup buttons, resets the board and
    ''' the green-ball list, then obtains the drawn order. The first tick fires after
    ''' TIEMPO_ANTES_SORTEO seconds, and later ticks use TIEMPO_ENTRE_BOLAS.
    ''' </summary>
    Private Sub btnNuevoSorteo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoSorteo.Click
        ' Disabled first, so a tick from a game still running cannot draw while the board is being
        ' reset.
        tTiempoEntreBolas.Enabled = False
        HabilitarDeshabilitarBotones(False)
        InicializarBolas()
        ' Emptied here because InicializarBolas clears the counters but not this list; otherwise
        ' the prize check would still see the last game's balls.
        BOLAS_EN_VERDE.Clear()
        lblPausa.Visible = False

        SorteoDenumeros()
        ' Sólo un sorteo completo de las 90 bolas empieza la partida; si se canceló no hay sorteo.
        If NUMEROS_SORTEO.Count < 90 Then
            ' The setup buttons are given back, since no game will run.
            HabilitarDeshabilitarBotones(True)
            Exit Sub
        End If

        ' Until the first tick, the drawing picture replaces the drawn-ball picture and its
        ' number.
        pcBolaSorteada.Visible = False
        lblBolaSorteada.Visible = False
        pcSorteando.Visible = True
        ' Each new game allows one line again.
        COMPROBAR_LINEA = True
        btnLinea.Enabled = True
        SORTEO_ACTIVO = True
        ' The settings are in seconds and the timer works in milliseconds, so a value of 5 gives a
        ' 5000 ms wait before the first ball.
        tTiempoEntreBolas.Interval = TIEMPO_ANTES_SORTEO * 1000
        tTiempoEntreBolas.Enabled = True
    End Sub

    ''' <summary>
    ''' Saca la siguiente bola de NUMEROS_SORTEO. Sin licencia no se sacan más de 45: la comprobación
    ''' muestra su mensaje y para el sorteo.
    ''' </summary>
    Private Sub tTiempoEntreBolas_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tTiempoEntreBolas.Tick
        ' Because of AndAlso, the licence is not checked at all for the first 45 balls. On failure
        ' the pause label is shown and this tick draws nothing.
        If BOLAS_EXTRAIDAS >= 45 AndAlso Not ComprobarSiDisponeDeLicencia(TipoFuncion.bolas_sorteo, True) Then
            lblPausa.Visible = True
            Exit Sub
        End If

        ' The first tick ran on the pre-draw delay; from here on, every tick uses the
        ' between-balls interval.
        tTiempoEntreBolas.Interval = TIEMPO_ENTRE_BOLAS * 1000
        ' BOLAS_EXTRAIDAS doubles as the 0-based index of the next number. With 3 balls out it
        ' reads element 3, the fourth, and then becomes 4. The 90th ball therefore has to end the
        ' draw through MostrarFinSorteo below.
        nBola = CInt(NUMEROS_SORTEO(BOLAS_EXTRAIDAS))
        BOLAS_EXTRAIDAS = BOLAS_EXTRAIDAS + 1

        pcSorteando.Visible = False
        pcBolaSorteada.Visible = True
        lblBolaSorteada.Text = CStr(nBola)
        lblBolaSorteada.Visible = True
        ' On the first ball BOLA_ANTERIOR is still 0, so the previous-ball label stays empty.
        ' Otherwise the label gets the old value before BOLA_ANTERIOR takes the new one below.
        If BOLA_ANTERIOR > 0 Then lblBolaAnterior.Text = CStr(BOLA_ANTERIOR)
        lblBolasExtraidas.Text = CStr(BOLAS_EXTRAIDAS)
        CambiarColorBola(nBola)
        ' The ball is added to BOLAS_EN_VERDE before the prize check, so the check counts it.
        BOLAS_EN_VERDE.Add(nBola)
        BOLA_ANTERIOR = nBola

        If SONIDO Then
            ' Plays the ball's own file from the program folder, for example bola7.wav for ball 7,
            ' without waiting for it to finish.
            My.Computer.Audio.Play(IO.Path.Combine(General.DIRECTORIO_PROGRAMA, "bola" & nBola & ".wav"), AudioPlayMode.Background)
        End If

        ' A prize found here can stop the draw or end it before the lines below run.
        If AVISA_PREMIO Then
            ComprobarPremiosCartonesEnJuego()
        End If

        ' SORTEO_ACTIVO is checked because a bingo found on this same ball has already called
        ' MostrarFinSorteo, which cleared the flag. Without the check, the end message would show
        ' twice.
        If BOLAS_EXTRAIDAS = 90 And SORTEO_ACTIVO Then
            MostrarFinSorteo()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the pause only while a draw is active. TIEMPO_PARADO and the timer are always kept
    ''' opposite, so pressing twice resumes with the same interval.
    ''' </summary>
    Private Sub btnPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPausa.Click
        If Not SORTEO_ACTIVO Then Exit Sub
        TIEMPO_PARADO = Not TIEMPO_PARADO
        tTiempoEntreBolas.Enabled = Not TIEMPO_PARADO
        lblPausa.Visible = TIEMPO_PARADO
    End Sub
#End Region

#Region "Premios"
    ''' <summary>
    ''' Both claim buttons share CantarPremio and differ only in the prize type they pass.
    ''' </summary>
    Private Sub btnLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinea.Click
        CantarPremio(frmCantarPremio.TipoPremio.linea)
    End Sub

    Private Sub btnBingo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBingo.Click
        CantarPremio(frmCantarPremio.TipoPremio.bingo)
    End Sub

    ''' <summary>
    ''' El sorteo se detiene mientras se comprueba el premio cantado. Una línea correcta deja de jugar
    ''' la línea en este sorteo, un bingo correcto lo termina, y si no es correcto el sorteo sigue.
    ''' </summary>
    Private Sub CantarPremio(ByVal ePremio As frmCantarPremio.TipoPremio)
        ' Remembers whether the timer was running, so that a draw which was paused, or not yet
        ' started, is not restarted when the claim is rejected.
        Dim bSorteando As Boolean = tTiempoEntreBolas.Enabled
        tTiempoEntreBolas.Enabled = False

        Dim oCantarPremio As New frmCantarPremio(ePremio)
        ' Only DialogResult.OK counts as a valid claim; any other result falls through and
        ' restores the timer.
        If oCantarPremio.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If ePremio = frmCantarPremio.TipoPremio.bingo Then
                MostrarFinSorteo()
                Exit Sub
            End If
            ' Once a line is confirmed, the line button and automatic line detection are both off
            ' for the rest of this draw.
            COMPROBAR_LINEA = False
            btnLinea.Enabled = False
        End If

        tTiempoEntreBolas.Enabled = bSorteando
    End Sub

    ''' <summary>
    ''' Tras cada bola, con AVISA_PREMIO, busca línea (mientras se juega) y bingo en los cartones en
    ''' juego. Si alguno tiene premio el sorteo se detiene y frmPremios los muestra; una línea deja de
    ''' jugar la línea y un bingo termina el sorteo.
    ''' </summary>
    Private Sub ComprobarPremiosCartonesEnJuego()
        ' New lists are made on each call, so the three lists describe only what this check finds.
        SERIES_PREMIO = New ArrayList
        CARTONES_PREMIADOS = New ArrayList
        TIPO_PREMIO_CARTON = New ArrayList

        ' Scans every card of every series in SERIES_EN_JUEGO and counts how many of the card's
        ' three lines have all their numbers in BOLAS_EN_VERDE.
        For Each nSerie As Integer In Series.SERIES_EN_JUEGO
            For Each nCarton As Integer In Series.ObtenerTodosCartonesSeriesFavoritas(nSerie)
                Dim nLineasCompletas As Integer = 0
                For nLinea As Integer = 1 To 3
                    If frmPremios.ComprobarTodosNumerosEstanEnVerde(BOLAS_EN_VERDE, Series.NumerosLineaCarton(nSerie, nCarton, nLinea)) Then
                        nLineasCompletas += 1
                    End If
                Next
                ' Three complete lines make a bingo whatever COMPROBAR_LINEA says, while one or
                ' two count as a line only while lines are still played. For example, a card with
                ' two full lines gives a line prize before the first line is confirmed and is
                ' skipped after it.
                If nLineasCompletas = 3 Then
                    eTipoPremioCarton = TipoPremioEnCarton.bingo
                ElseIf nLineasCompletas > 0 And COMPROBAR_LINEA Then
                    eTipoPremioCarton = TipoPremioEnCarton.linea
                Else
                    Continue For
                End If
                nSeriePremio = nSerie
                SERIES_PREMIO.Add(nSerie)
                CARTONES_PREMIADOS.Add(nCarton)
                TIPO_PREMIO_CARTON.Add(eTipoPremioCarton)
            Next
        Next
        ' If nothing is found, the timer keeps running untouched.
        If CARTONES_PREMIADOS.Count = 0 Then Exit Sub

        ' The timer is stopped before the modal prize window opens, so no ball is drawn while it
        ' is open.
        tTiempoEntreBolas.Enabled = False
        ' One bingo among the prizes is enough to treat the whole set as a bingo and end the draw
        ' once the window closes.
        Dim bBingo As Boolean = TIPO_PREMIO_CARTON.Contains(TipoPremioEnCarton.bingo)
        Dim oPremios As New frmPremios(SERIES_PREMIO, CARTONES_PREMIADOS, TIPO_PREMIO_CARTON, bBingo)
        oPremios.ShowDialog()

        If bBingo Then
            ' MostrarFinSorteo leaves the timer off, which ends the draw.
            MostrarFinSorteo()
        Else
            ' Otherwise every prize was a line, so line detection ends for this draw and the draw
            ' resumes.
            COMPROBAR_LINEA = False
            btnLinea.Enabled = False
            tTiempoEntreBolas.Enabled = True
        End If
    End Sub
#End Region

#Region "Botones"
    ''' <summary>
    ''' Both settings buttons open frmConfiguracion modally: on the times tab here and on the prizes
    ''' tab in btnDinero_Click.
    ''' </summary>
    Private Sub btnConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfiguracion.Click
        Dim oConfiguracion As New frmConfiguracion(frmConfiguracion.eTipoPestaña.tiempos)
        oConfiguracion.ShowDialog()
    End Sub

    Private Sub btnDinero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDinero.Click
        Dim oConfiguracion As New frmConfiguracion(frmConfiguracion.eTipoPestaña.premios)
        oConfiguracion.ShowDialog()
    End Sub

    Private Sub btnCartones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCartones.Click
        Dim oCartones As New frmCartones
        oCartones.ShowDialog()
    End Sub

    Private Sub btnCartonesSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCartonesSerie.Click
        Dim oSeleccion As New frmSeleccioneCartonesJuego
        oSeleccion.ShowDialog()
    End Sub

    Private Sub btnComprobacionManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprobacionManual.Click
        Dim oComprobacion As New frmComprobacionManualCarton(Sorteo.BOLAS_EN_VERDE)
        oComprobacion.ShowDialog()
    End Sub

    ''' <summary>
    ''' Show returns at once, so frmLicencia stays open beside the main form while the user keeps
    ''' working in it.
    ''' </summary>
    Private Sub btnEstablecerLicencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstablecerLicencia.Click
        Dim oLicencia As New frmLicencia
        oLicencia.Show()
    End Sub

    ''' <summary>
    ''' Process.Start hands the web address to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub btnLicencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicencia.Click
        System.Diagnostics.Process.Start("www.renvitro.example/bingo/licencia_bingo.html")
    End Sub

    Private Sub btnAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAyuda.Click
        System.Diagnostics.Process.Start("www.renvitro.example/bingo/ayuda_bingo.html")
    End Sub

    ''' <summary>
    ''' The product name and version come from the assembly information.
    ''' </summary>
    Private Sub btnAcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcercaDe.Click
        MsgBox(My.Application.Info.ProductName & " versión " & My.Application.Info.Version.ToString & ControlChars.NewLine & ControlChars.NewLine & _
               "Para obtener la licencia visite: www.vendor.example", MsgBoxStyle.Information, "Acerca de...")
    End Sub
#End Region

    ''' <summary>
    ''' Load resets the board to red before the form is first shown and leaves the drawing picture
    ''' up until a game starts.
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(168, 249, 253)

        InicializarBolas()

        pcBolaSorteada.Visible = False
        pcSorteando.Visible = True
    End Sub


    ''' <summary>
    ''' Shown fires once, after the form first appears, so the welcome sound plays over a visible
    ''' window and only when sound is enabled.
    ''' </summary>
    Private Sub frmPrincipal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If SONIDO Then
            My.Computer.Audio.Play(General.DIRECTORIO_PROGRAMA & "\bienvenido.wav", AudioPlayMode.Background)
        End If
    End Sub

End Class
