''' <summary>
''' Sets or cancels a temporary shutdown that runs up to a chosen date. On load, the form reads any
''' stored end date. If one exists, it switches to a cancel-only view. Accepting stores the date,
''' moves earlier revisions up to it, and refreshes the main menu. Cancelling restores the flagged
''' revisions and clears the stored date.
''' </summary>
Public Class ParadaTemporal

    Private Sub btnBuscaFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaFecha.Click

        ' The dialog blocks until closed and leaves its pick in varFechaBuscada; an empty value
        ' keeps the current text.
        SeleccionaFecha.ShowDialog()
        If Not varFechaBuscada = "" Then
            txtFecha.Text = varFechaBuscada
        End If

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Empty or unparseable text makes the button do nothing, with no message.
        If Not txtFecha.Text = "" AndAlso IsDate(txtFecha.Text) Then

            ' Clearing the table first keeps a single row, which the load lookup reads back.
            strSQL = "delete from paradastemporales"
            Call ejecutaSQL(strSQL)

            strSQL = "insert into paradastemporales (fechahasta) values ( " & Convier(txtFecha.Text, 3) & ")"
            Call ejecutaSQL(strSQL)

            ' fecharealizada is assigned first so it keeps the old proximarevision, unless the row is
            ' already in shutdown and holds it, and enparada='si' marks the row. Cancelling relies on
            ' both to restore the date.
            strSQL = "update revisiones set fecharealizada=case when enparada='si' then fecharealizada else proximarevision end, proximarevision =" & Convier(txtFecha.Text, 3) & " , " & _
                     "enparada='si' " & _
                     "where proximarevision < " & Convier(txtFecha.Text, 3)
            Call ejecutaSQL(strSQL)

            MsgBox("Parada establecida correctamente")

            MenuPrincipal.CargaRevisiones()
            MenuPrincipal.lblParada.Visible = True

        End If

    End Sub

    Private Sub ParadaTemporal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty result means no shutdown is active, so the form stays in set mode.
        Me.txtFecha.Text = DevuelveValor("select fechahasta from paradastemporales")

        If Not Me.txtFecha.Text = "" Then
            Me.lblEstado.Text = "estamos en parada temporal hasta la siguiente fecha:"
            Me.btnAceptar.Visible = False
            Me.btnBuscaFecha.Visible = False
            Me.txtFecha.Enabled = False
            Me.grpAnula.Visible = True
        End If
        
    End Sub

    Private Sub bntSi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntSi.Click
        ' Clearing enparada lets a later shutdown save the dates again.
        strSQL = "update revisiones set proximarevision=fecharealizada, enparada='' where enparada='si'"
        Call ejecutaSQL(strSQL)

        strSQL = "delete from paradastemporales"
        Call ejecutaSQL(strSQL)

        MsgBox("Parada anulada correctamente")

        Me.Close()
        MenuPrincipal.CargaRevisiones()
        MenuPrincipal.lblParada.Visible = False

    End Sub

End Class
