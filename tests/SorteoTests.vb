''' <summary>
''' Tests for the timed ball draw, running against the real frmPrincipal timer and also in single
''' manual steps. They check the pace and pausing of the draw, its end after ball 90, and the
''' 45-ball stop that applies without a license. The numbers in the assertions are read from the
''' static Sorteo and Series fields and from the form's labels.
''' </summary>
Public Class SorteoTests

    <Fact>
    Public Sub Un_sorteo_nuevo_saca_las_bolas_al_ritmo_configurado_y_se_puede_pausar()
        PrepararBBDD()
        ' Short one-second delays keep the real-time waits below within the 5-second limits passed
        ' to Esperar.
        Sorteo.TIEMPO_ANTES_SORTEO = 1
        Sorteo.TIEMPO_ENTRE_BOLAS = 1
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()

        oPrincipal.btnNuevoSorteo.PerformClick()
        ' The new draw holds a shuffled set of 90 distinct numbers, and no ball is out until the
        ' initial delay has passed.
        Assert.Equal(90, Sorteo.NUMEROS_SORTEO.Cast(Of Integer).Distinct.Count)
        Assert.False(oPrincipal.btnConfiguracion.Enabled)
        Assert.Equal(0, Sorteo.BOLAS_EXTRAIDAS)
        Assert.False(oPrincipal.lblBolaSorteada.Visible)

        Assert.True(Esperar(Function() Sorteo.BOLAS_EXTRAIDAS = 1, 5))
        Dim dPrimera As Date = Now
        Dim nPrimera As Integer = CInt(Sorteo.NUMEROS_SORTEO(0))
        Assert.Equal(CStr(nPrimera), oPrincipal.lblBolaSorteada.Text)
        Assert.True(oPrincipal.lblBolaSorteada.Visible)
        Assert.Equal(Color.Green, oPrincipal.panelBolas.Controls("lblBola" & nPrimera).BackColor)
        Assert.Equal({nPrimera}, Sorteo.BOLAS_EN_VERDE.Cast(Of Integer).ToArray)

        Assert.True(Esperar(Function() Sorteo.BOLAS_EXTRAIDAS = 2, 5))
        ' With a one-second gap, the second ball must arrive between 0.8 and 3 seconds after the
        ' first, which allows for timer jitter.
        Assert.InRange((Now - dPrimera).TotalSeconds, 0.8, 3)
        Assert.Equal(CStr(nPrimera), oPrincipal.lblBolaAnterior.Text)
        Assert.Equal("2", oPrincipal.lblBolasExtraidas.Text)

        oPrincipal.btnPausa.PerformClick()
        Assert.True(oPrincipal.lblPausa.Visible)
        Assert.True(Series.TIEMPO_PARADO)
        ' The condition is never true, so this simply waits 2 seconds; the count must stay at 2
        ' while the draw is paused.
        Esperar(Function() False, 2)
        Assert.Equal(2, Sorteo.BOLAS_EXTRAIDAS)
        oPrincipal.btnPausa.PerformClick()
        Assert.False(oPrincipal.lblPausa.Visible)
        Assert.True(Esperar(Function() Sorteo.BOLAS_EXTRAIDAS = 3, 5))
    End Sub

    <Fact>
    Public Sub Tras_la_bola_90_el_sorteo_termina_y_devuelve_los_botones()
        PrepararBBDD(tipo_licencia.normal)
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()
        oPrincipal.btnNuevoSorteo.PerformClick()
        ' Drawing is driven manually, so 89 steps leave exactly one ball still to come.
        oPrincipal.tTiempoEntreBolas.Enabled = False

        For i As Integer = 1 To 89
            PasoDelSorteo(oPrincipal)
        Next
        ' The ninetieth step draws the last ball and gives the single "finalizado" message; the
        ' configuration button becomes available again.
        Assert.Contains("finalizado", Mensajes(Sub() PasoDelSorteo(oPrincipal)).Single)
        Assert.Equal(90, Sorteo.BOLAS_EN_VERDE.Count)
        Assert.False(oPrincipal.tTiempoEntreBolas.Enabled)
        Assert.True(oPrincipal.btnConfiguracion.Enabled)
        Assert.False(Sorteo.SORTEO_ACTIVO)
    End Sub

    <Fact>
    Public Sub Sin_licencia_el_sorteo_se_para_en_la_bola_45_de_la_pantalla_que_se_ve()
        PrepararBBDD()
        Dim oPrincipal As frmPrincipal = AbrirPrincipal()
        oPrincipal.btnNuevoSorteo.PerformClick()

        ' PrepararBBDD with no argument gives no license, so 45 balls are allowed.
        For i As Integer = 1 To 45
            PasoDelSorteo(oPrincipal)
        Next
        ' The forty-sixth step draws nothing: it shows the limit message and stops the timer.
        Assert.Contains("más de 45 bolas", Mensajes(Sub() PasoDelSorteo(oPrincipal)).Single)
        Assert.Equal(45, Sorteo.BOLAS_EXTRAIDAS)
        Assert.False(oPrincipal.tTiempoEntreBolas.Enabled)

        ' Pressing pause restarts the timer, but the next step again gives exactly one message and
        ' stays at 45 balls.
        oPrincipal.btnPausa.PerformClick()
        Assert.True(oPrincipal.tTiempoEntreBolas.Enabled)
        Assert.Single(Mensajes(Sub() PasoDelSorteo(oPrincipal)))
        Assert.Equal(45, Sorteo.BOLAS_EXTRAIDAS)
        Assert.False(oPrincipal.tTiempoEntreBolas.Enabled)
    End Sub

End Class
