''' <summary>
''' Walks a temporary shutdown through its cycle: setting an end date, moving it later, then
''' cancelling it. Each confirmation message is closed by a handler queued before the press, and the
''' open menu's lblParada is checked.
''' </summary>
Public Class PruebasParadaTemporal
    Inherits Prueba

    <Fact>
    Public Sub EstablecerUnaParadaAplazaLasRevisionesYAnularlaLasDevuelve()
        ' Revision 1 falls before the shutdown's end date and is moved onto it. Revision 2 falls
        ' after that date and keeps its own.
        Revision(1, 1, #12/20/2026#)
        Revision(2, 2, #3/1/2027#)
        Formularios.MenuPrincipal.Show()
        Formularios.ParadaTemporal.Show()
        Formularios.ParadaTemporal.txtFecha.Text = Format(#2/1/2027#, "Short date")
        AlAbrirDialogo(Sub(mensaje) mensaje.Close())
        Formularios.ParadaTemporal.btnAceptar.PerformClick()
        Assert.Equal(#2/1/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigo = 1")))
        Assert.Equal(#3/1/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigo = 2")))
        Assert.True(Formularios.MenuPrincipal.lblParada.Visible)
        ' A later date accepted on the same screen moves them on and keeps the dates to restore.
        Formularios.ParadaTemporal.txtFecha.Text = Format(#2/15/2027#, "Short date")
        AlAbrirDialogo(Sub(mensaje) mensaje.Close())
        Formularios.ParadaTemporal.btnAceptar.PerformClick()
        Assert.Equal(#2/15/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigo = 1")))

        ' A fresh instance is shown to cancel the stop with bntSi. Revision 1 must return to its
        ' date from before the first stop, with no fechahasta left.
        Formularios.ParadaTemporal = Nothing
        Formularios.ParadaTemporal.Show()
        AlAbrirDialogo(Sub(mensaje) mensaje.Close())
        Formularios.ParadaTemporal.bntSi.PerformClick()
        Assert.Equal(#12/20/2026#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigo = 1")))
        Assert.Null(DevuelveValor("SELECT fechahasta FROM paradastemporales"))
        Assert.False(Formularios.MenuPrincipal.lblParada.Visible)
    End Sub

End Class
