''' <summary>
''' Runs the strSQL query on the cnconexion database and lists the first two columns of each row in
''' lista, titled with varValorBuscado. Load then resets varCodigoBuscado and varValorBuscado, and
''' the select button refills them from the chosen row before closing, so the caller reads them once
''' the form closes.
''' </summary>
Public Class MuestraDatos

    Private Sub MuestraDatos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim varConnect As New SqlServerCe.SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString())

        varConnect.Open()

        Dim rs As SqlServerCe.SqlCeDataReader
        Dim comSelect As New SqlServerCe.SqlCeCommand(strSQL, varConnect)

        rs = comSelect.ExecuteReader()

        lista.Items.Clear()
        lista.BeginUpdate()
        If Not (rs.IsClosed) Then

            While (rs.Read())

                elementoLista = lista.Items.Add(rs.Item(0))

                elementoLista.SubItems.Add(rs.Item(1))

            End While
        End If


        rs.Close()
        lista.EndUpdate()

        'Cerramos la conexion:
        varConnect.Close()
        varConnect.Dispose()
        comSelect.Dispose()

        lblTitulo.Text = varValorBuscado

        varCodigoBuscado = 0
        varValorBuscado = ""


    End Sub

    Private Sub btnSelecciona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecciona.Click
        ' With no focused row the lookups fail and are skipped, so the caller gets the 0 and empty
        ' string set at load.
        On Error Resume Next
        varCodigoBuscado = lista.FocusedItem.SubItems(0).Text
        varValorBuscado = lista.FocusedItem.SubItems(1).Text
        Me.Close()

    End Sub
End Class
