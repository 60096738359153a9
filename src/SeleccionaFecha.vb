Public Class SeleccionaFecha

    Private Sub SeleccionaFecha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on opening, so closing without a pick returns an empty string.
        varFechaBuscada = ""
    End Sub

    Private Sub btnSelecciona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecciona.Click
        ' A short date, as the date fields hold it, so that IsDate and CDate read it back.
        varFechaBuscada = calendario.SelectionStart.ToShortDateString
        Me.Close()
    End Sub

End Class
