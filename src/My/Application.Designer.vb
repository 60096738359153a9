Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Mantenimientos.MenuPrincipal
        End Sub

    End Class

End Namespace
