''' <summary>
''' Lists the first column of each strSQL row from the cnconexion database in lista, shows
''' varValorBuscado as the title and then clears it. The select button stores the focused row's text
''' in varValorBuscado before closing, for the caller to read.
''' </summary>
Public Class MuestraUnDato

    Private Sub MuestraUnDato_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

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

            End While
        End If


        rs.Close()
        lista.EndUpdate()

        'Cerramos la conexion:
        varConnect.Close()
        varConnect.Dispose()
        comSelect.Dispose()

        lblTitulo.Text = varValorBuscado

        varValorBuscado = ""

    End Sub

    Private Sub btnSelecciona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecciona.Click
        ' If nothing is focused the read is skipped, and varValorBuscado stays empty from load.
        On Error Resume Next
        varValorBuscado = lista.FocusedItem.SubItems(0).Text
        Me.Close()

    End Sub

End Class
