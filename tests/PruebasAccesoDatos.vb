''' <summary>
''' Checks the two data helpers on the seeded database: how DevuelveValor hands back a missing row
''' or a NULL, and whether a Convier literal compares, matches and sorts against stored dates.
''' </summary>
Public Class PruebasAccesoDatos
    Inherits Prueba

    <Fact>
    Public Sub DevuelveValorSinFilaONuloDaVacioEnUnaCajaYCeroConCInt()
        ' MAX over the empty table is NULL, so CInt gives 0 and the next code works out to 1.
        Assert.Equal(1, CInt(DevuelveValor("SELECT MAX(codigo) AS codigo FROM mantenimientos")) + 1)
        Dim caja As New TextBox With {.Text = "x"}
        caja.Text = DevuelveValor("select fechahasta from paradastemporales")
        Assert.Equal("", caja.Text)
        Revision(1, 1, #1/1/2027#)
        caja.Text = DevuelveValor("SELECT fecharealizada FROM revisiones")
        Assert.Equal("", caja.Text)
    End Sub

    <Fact>
    Public Sub ConvierDaUnaFechaQueSeComparaYOrdenaConLasGuardadas()
        Revision(1, 1, #12/20/2026#)
        Revision(2, 2, #1/5/2027#)
        Dim fecha As String = Convier(Format(#1/5/2027#, "Short date"), 3)
        Assert.Equal(1, CInt(DevuelveValor("SELECT COUNT(*) FROM revisiones WHERE proximarevision < " & fecha)))
        Assert.Equal(2, CInt(DevuelveValor("SELECT codigo FROM revisiones WHERE proximarevision = " & fecha)))
        ' Moving revision 1 past revision 2 through a Convier literal changes which one sorts
        ' first.
        ejecutaSQL("UPDATE revisiones SET proximarevision = " & Convier(Format(#2/1/2027#, "Short date"), 3) & " WHERE codigo = 1")
        Assert.Equal(#2/1/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigo = 1")))
        Assert.Equal(2, CInt(DevuelveValor("SELECT codigo FROM revisiones ORDER BY proximarevision")))
    End Sub

End Class
