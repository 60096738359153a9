' On load, the form fills a list view with pending revisions read from a SQL Server Compact
' database. The print button hides itself, copies the form's client area from the screen, and
' prints that image on the default printer scaled to the page margins.
Imports System.Data.SqlServerCe
Imports System.Configuration

Public Class informeRevisiones

    Private Sub btnImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprime.Click
        PrintForm()
    End Sub

    Private Sub PrintForm()
        btnImprime.Visible = False
        ' An image of the form, without the button, fitted to the page width of the default printer.
        Me.Refresh()
        Dim imagen As New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)
        Dim pantalla As Graphics = Graphics.FromImage(imagen)
        ' The copy takes whatever pixels are on screen at that spot, so any window covering the
        ' form is printed too.
        pantalla.CopyFromScreen(Me.PointToScreen(Point.Empty), Point.Empty, Me.ClientSize)
        pantalla.Dispose()
        Dim documento As New System.Drawing.Printing.PrintDocument
        ' Height keeps the aspect ratio, e.g. an 800x600 image with 650 margin width prints 650
        ' wide and CInt(487.5) = 488 tall.
        AddHandler documento.PrintPage, Sub(s As Object, ev As System.Drawing.Printing.PrintPageEventArgs) _
            ev.Graphics.DrawImage(imagen, ev.MarginBounds.Left, ev.MarginBounds.Top, ev.MarginBounds.Width, CInt(imagen.Height * ev.MarginBounds.Width / imagen.Width))
        documento.Print()
        documento.Dispose()
        ' The image is disposed only after Print returns, because the PrintPage handler draws it
        ' during Print.
        imagen.Dispose()
        btnImprime.Visible = True
    End Sub

    Private Sub informeRevisiones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cnn As SqlCeConnection
        ' A failing statement is skipped and loading continues, so errors never stop the form from
        ' opening.
        On Error Resume Next

        cnn = New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cnn.Open()
        Dim rs As SqlCeDataReader
        Dim cm As SqlCeCommand

        ' Only revisions with realizada NULL are listed, soonest proximarevision first. The inner
        ' joins drop revisions whose equipment or component has no match.
        strSQL = "SELECT revisiones.codigo, revisiones.codigoequipo, equipos.denominacion, revisiones.codigocomponente, componentes.nombre, revisiones.proximarevision FROM equipos INNER JOIN revisiones ON equipos.codigoequipo = revisiones.codigoequipo INNER JOIN componentes ON revisiones.codigocomponente = componentes.codigocomponente " & _
            " WHERE(revisiones.realizada Is NULL)  ORDER BY revisiones.proximarevision"

        cm = New SqlCeCommand(strSQL, cnn)
        rs = cm.ExecuteReader

        Me.listaMantiene.Items.Clear()
        ' Repainting is suspended until EndUpdate, after all rows are added.
        Me.listaMantiene.BeginUpdate()

        If Not rs.IsClosed Then
            Do While rs.Read
                elementoLista = Me.listaMantiene.Items.Add(rs("codigo"))
                elementoLista.SubItems.Add(rs("codigoequipo"))
                elementoLista.SubItems.Add(rs("denominacion"))
                elementoLista.SubItems.Add(rs("codigocomponente"))
                elementoLista.SubItems.Add(rs("nombre"))
                elementoLista.SubItems.Add(rs("proximarevision"))
            Loop
        End If

        rs.Close()
        Me.listaMantiene.EndUpdate()
        cnn.Close()
        cnn.Dispose()
        cm.Dispose()

    End Sub
End Class
