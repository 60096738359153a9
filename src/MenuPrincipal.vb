Imports System.Data.SqlServerCe
Imports System.Configuration

''' <summary>
''' Copies the focused row's codes into the shared variables that the other forms read. Sub-item 0
''' is revisiones.codigo, 1 is codigoequipo and 3 is codigocomponente, following the order
''' CargaRevisiones adds them in.
''' </summary>
Public Class MenuPrincipal

    ''' <summary>
    ''' DevuelveValor gives Nothing when paradastemporales has no row or holds NULL, and IsDate of
    ''' Nothing is False, so in that case the label stays hidden.
    ''' </summary>
    Private Sub MenuPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A stored fechahasta means a temporary shutdown is in force.
        lblParada.Visible = IsDate(DevuelveValor("select fechahasta from paradastemporales"))
        CargaRevisiones()
    End Sub

    ''' <summary>
    ''' Rebuilds listaRevisiones from scratch on a connection of its own, which is opened and closed
    ''' within the call. It runs on each Load of the form.
    ''' </summary>
    Public Sub CargaRevisiones()
        Dim cn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cn.Open()
        ' Only pending revisions (no realizada value), earliest proximarevision first.
        strSQL = "SELECT revisiones.codigo, revisiones.codigoequipo, equipos.denominacion, revisiones.codigocomponente, componentes.actuacion, revisiones.proximarevision FROM revisiones INNER JOIN equipos ON revisiones.codigoequipo = equipos.codigoequipo INNER JOIN componentes ON revisiones.codigocomponente = componentes.codigocomponente " & _
            " WHERE revisiones.realizada IS NULL ORDER BY revisiones.proximarevision"
        Dim cmd As New SqlCeCommand(strSQL, cn)
        Dim dr As SqlCeDataReader = cmd.ExecuteReader

        ' Clearing first means a repeated call replaces the rows rather than adding to them.
        ' BeginUpdate holds back repainting until EndUpdate, once all rows are in.
        listaRevisiones.Items.Clear()
        listaRevisiones.BeginUpdate()
        Do While dr.Read
            ' Sub-items follow the designer column order; the code columns are one pixel wide.
            elementoLista = listaRevisiones.Items.Add(dr("codigo"))
            elementoLista.SubItems.Add(dr("codigoequipo"))
            elementoLista.SubItems.Add(dr("denominacion"))
            elementoLista.SubItems.Add(dr("codigocomponente"))
            elementoLista.SubItems.Add(dr("actuacion"))
            elementoLista.SubItems.Add(dr("proximarevision"))
        Loop
        ' The reader is closed while its connection is still open, before the connection itself is
        ' closed and disposed.
        dr.Close()
        listaRevisiones.EndUpdate()
        cn.Close()
        cn.Dispose()
        cmd.Dispose()
    End Sub

    Private Sub listaRevisiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listaRevisiones.Click
        varRevision = listaRevisiones.FocusedItem.SubItems(0).Text
        varEquipo = listaRevisiones.FocusedItem.SubItems(1).Text
        varComponente = listaRevisiones.FocusedItem.SubItems(3).Text
    End Sub

    Private Sub btnPreventivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreventivo.Click
        ' Each button shows the default instance of a form, the same instance that other code
        ' reaches by the form's name.
        RealizadosPreventivos.Show()
    End Sub

    Private Sub btnCorrectivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrectivo.Click
        Realizados.Show()
    End Sub

    Private Sub btnHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistorico.Click
        ' The selected row's equipment.
        LlamadoDesde = "equipo"
        VerHistorico.Show()
    End Sub

    Private Sub mnuHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHistorico.Click
        ' The equipment and component of the row under the menu.
        If listaRevisiones.FocusedItem Is Nothing Then Exit Sub
        listaRevisiones_Click(sender, e)
        ' In the tests, "actua" lists only the mantenimientos of varComponente, while "equipo"
        ' lists those of the whole equipment.
        LlamadoDesde = "actua"
        VerHistorico.Show()
    End Sub

    Private Sub btnParada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParada.Click
        ParadaTemporal.Show()
    End Sub

    Private Sub btnInforme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInforme.Click
        informeRevisiones.Show()
    End Sub

End Class
