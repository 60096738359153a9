Imports System.Data.SqlServerCe
Imports System.Configuration

Public Class VerHistorico

    Public Sub New()
        InitializeComponent()
        AddHandler listaMantiene.Click, AddressOf listaMantiene_Click
    End Sub

    Private Sub VerHistorico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Ver el historico de mantenimientos.

        Dim cn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cn.Open()
        ' Outer joins keep entries whose component or equipment row is missing.
        strSQL = "SELECT mantenimientos.codigo, mantenimientos.fecha, " & _
                 "equipos.denominacion, mantenimientos.incidencia, mantenimientos.origen, " & _
                 "mantenimientos.consecuencia, Mantenimientos.observaciones, Mantenimientos.tipo, " & _
                 "componentes.actuacion  FROM  mantenimientos LEFT OUTER JOIN " & _
                 "componentes ON mantenimientos.codigocomponente = componentes.codigocomponente " & _
                 "LEFT OUTER JOIN equipos ON mantenimientos.codigoequipo = equipos.codigoequipo "
        Dim comandoSQL As SqlCeCommand
        Dim datosHistorico As SqlCeDataReader

        comandoSQL = New SqlCeCommand()
        ' Any other value, including empty, adds no WHERE clause and lists every entry.
        Select Case LlamadoDesde
            Case "equipo"
                'En este caso de condición, se ha pulsado el icono de Historico, para ver los mantenimientos que se han realizado.
                strSQL = strSQL & " where mantenimientos.codigoequipo = @equipo "
                comandoSQL.Parameters.AddWithValue("@equipo", varEquipo)
            Case "actua"
                'En este caso de condición, se ha pulsado el menú contextual Histórico de la lista de mantenimientos.
                strSQL = strSQL & " where mantenimientos.codigoequipo = @equipo and mantenimientos.codigocomponente = @componente "
                comandoSQL.Parameters.AddWithValue("@equipo", varEquipo)
                comandoSQL.Parameters.AddWithValue("@componente", varComponente)
        End Select
        ' The sort goes after the optional filter. Each fragment ends in a space so the clauses do
        ' not run together.
        strSQL = strSQL & "ORDER BY mantenimientos.fecha DESC "

        'Ponemos el valor de la variable que indica desde donde se llama, a vacio.
        'Esto es así porque el formulario de histórico puede ser llamado desde mantenimientos.
        'Si se llama desde el botón de Historico, habrá un valor dado. Desde mantenimientos no hay valor.
        'En ese caso en el formulario de histórico ira a rellenar el listview con todos los elementos no habiendo fitro de equipo.
        LlamadoDesde = ""
        'Lo hacemos de esta manera porque hay seqchange que estropean la ejecución del programa al volver a realizar una consulta al hacer un select.
        comandoSQL.CommandText = strSQL
        comandoSQL.Connection = cn
        datosHistorico = comandoSQL.ExecuteReader()
        listaMantiene.Items.Clear()
        listaMantiene.BeginUpdate()

        If Not datosHistorico.IsClosed Then
            While datosHistorico.Read
                ' Sub-items must follow the designer column order: codigo, fecha, equipo,
                ' actuacion, incidencia, origen, consecuencia, observaciones, tipo. The codigo
                ' column is 1 pixel wide, so the key travels with the row but is not seen. A null
                ' value (no equipment or component row, no text) is shown as an empty cell.
                elementoLista = listaMantiene.Items.Add(datosHistorico("codigo"))
                elementoLista.SubItems.Add(datosHistorico("fecha"))
                elementoLista.SubItems.Add(datosHistorico("denominacion") & "")
                elementoLista.SubItems.Add(datosHistorico("actuacion") & "")
                ' Only entries of type "co" carry incidence, origin and consequence. Other types
                ' get three empty cells so observaciones and tipo stay under their own headers.
                If datosHistorico("tipo") & "" = "co" Then
                    elementoLista.SubItems.Add(datosHistorico("incidencia") & "")
                    elementoLista.SubItems.Add(datosHistorico("origen") & "")
                    elementoLista.SubItems.Add(datosHistorico("consecuencia") & "")
                Else
                    elementoLista.SubItems.Add("")
                    elementoLista.SubItems.Add("")
                    elementoLista.SubItems.Add("")
                End If
                elementoLista.SubItems.Add(datosHistorico("observaciones") & "")
                elementoLista.SubItems.Add(datosHistorico("tipo") & "")
            End While
        End If
        ' The reader is closed before the connection it uses.
        datosHistorico.Close()

        listaMantiene.EndUpdate()
        cn.Close()
        cn.Dispose()
        comandoSQL.Dispose()

    End Sub

    Private Sub listaMantiene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sub-items in the order VerHistorico_Load adds them: codigo, fecha, equipo, actuacion,
        ' incidencia, origen, consecuencia, observaciones, tipo.
        txtFecha.Text = listaMantiene.FocusedItem.SubItems(1).Text
        txtEquipo.Text = listaMantiene.FocusedItem.SubItems(2).Text
        txtCompo.Text = listaMantiene.FocusedItem.SubItems(3).Text
        txtIncidencia.Text = listaMantiene.FocusedItem.SubItems(4).Text
        txtOrigen.Text = listaMantiene.FocusedItem.SubItems(5).Text
        txtConsecuencia.Text = listaMantiene.FocusedItem.SubItems(6).Text
        txtObserva.Text = listaMantiene.FocusedItem.SubItems(7).Text
        ' The corrective fields are shown only for an entry of type "co", the one that carries them.
        grpPreviene.Visible = (listaMantiene.FocusedItem.SubItems(8).Text = "co")
    End Sub

    Private Sub listaMantiene_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listaMantiene.SelectedIndexChanged

    End Sub

End Class
