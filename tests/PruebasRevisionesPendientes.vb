''' <summary>
''' Checks that the menu and the report list only revisions with no realizada value, earliest first,
''' and that lblParada follows whether a shutdown is stored.
''' </summary>
Public Class PruebasRevisionesPendientes
    Inherits Prueba

    ''' <summary>Two pending revisions, the later one first, and one already done.</summary>
    Private Shared Sub DosPendientesYUnaRealizada()
        Revision(1, 1, #2/1/2027#)
        Revision(2, 2, #1/1/2027#, realizada:="si")
        Revision(3, 3, #12/1/2026#)
    End Sub

    <Fact>
    Public Sub AlArrancarElMenuListaSoloLasPendientesPorFecha()
        DosPendientesYUnaRealizada()
        Formularios.MenuPrincipal.Show()
        ' Revision 3 comes before revision 1 by date, and revision 2 is left out as done. Columns
        ' 2 and 4 carry the joined equipo and componente texts.
        Assert.Equal({"3", "1"}, Columna(Formularios.MenuPrincipal.listaRevisiones, 0))
        Assert.Equal({"Bomba", "Motor"}, Columna(Formularios.MenuPrincipal.listaRevisiones, 2))
        Assert.Equal({"Revisar impulsor", "Cambio de aceite"}, Columna(Formularios.MenuPrincipal.listaRevisiones, 4))
    End Sub

    <Fact>
    Public Sub ElInformeListaSoloLasPendientesPorFecha()
        DosPendientesYUnaRealizada()
        Formularios.informeRevisiones.Show()
        Assert.Equal({"3", "1"}, Columna(Formularios.informeRevisiones.listaMantiene, 0))
    End Sub

    <Fact>
    Public Sub lblParadaSeVeSoloSiHayUnaParadaGuardada()
        Formularios.MenuPrincipal.Show()
        Assert.False(Formularios.MenuPrincipal.lblParada.Visible)
        ' Dropping the instance makes the next Show run Load again, which this time finds a stored
        ' fechahasta.
        Formularios.MenuPrincipal = Nothing
        ejecutaSQL("INSERT INTO paradastemporales (fechahasta) VALUES (@fecha)", "@fecha", #1/1/2027#)
        Formularios.MenuPrincipal.Show()
        Assert.True(Formularios.MenuPrincipal.lblParada.Visible)
    End Sub

End Class
