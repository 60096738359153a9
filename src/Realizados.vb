Imports System.Data.SqlServerCe
Public Class Realizados
    Public varTipoManto
    Public varFrecuencia As Integer

    Public Sub New()
        InitializeComponent()
        AddHandler listaMantiene.Click, AddressOf listaMantiene_Click
        AddHandler btnAceptar.Click, AddressOf btnAceptar_Click
    End Sub

    Private Sub Realizados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        varTipoManto = "co"
        ' Must run before CargaConcreto, because it clears every field; called afterwards it would
        ' wipe the loaded revision.
        btnAñadir_Click(Me, EventArgs.Empty)
        CargaConcreto()
        Me.Top = MenuPrincipal.Top
        ' Runs after CargaConcreto, so the date field shows today while txtSiguiente keeps the
        ' value computed from the loaded proximarevision.
        txtFecha.Text = Format(Now(), "Short date")
    End Sub

    Sub CargaConcreto()
        Dim cnConexion As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cnConexion.Open()
        Dim varDataReader As SqlCeDataReader
        strSQL = "SELECT revisiones.codigoequipo, equipos.denominacion, revisiones.codigocomponente, componentes.actuacion, revisiones.fecharealizada, revisiones.proximarevision, revisiones.codigo, componentes.frecuencia" & _
            " FROM revisiones INNER JOIN equipos ON revisiones.codigoequipo = equipos.codigoequipo INNER JOIN componentes ON revisiones.codigocomponente = componentes.codigocomponente" & _
            " WHERE revisiones.codigo = @codigo"
        Dim cmComando As New SqlCeCommand(strSQL, cnConexion)
        cmComando.Parameters.AddWithValue("@codigo", varRevision)
        varDataReader = cmComando.ExecuteReader

        ' If no row matches varRevision, the fields stay as cleared and varFrecuencia keeps its
        ' previous value (0 on first load).
        If Not varDataReader.IsClosed Then
            While varDataReader.Read
                varEquipo = varDataReader("codigoequipo")
                varComponente = varDataReader("codigocomponente")
                txtFecha.Text = varDataReader("proximarevision")
                txtEquipo.Text = varDataReader("denominacion")
                txtCompo.Text = varDataReader("actuacion")
                varFrecuencia = varDataReader("frecuencia")
                ' The next revision is the date plus the component's frequency in days, e.g. 01/03
                ' with frecuencia 30 gives 31/03. CDate parses the text with the current culture.
                txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
            End While
        End If
        varDataReader.Close()
        cnConexion.Close()
        cnConexion.Dispose()
        cmComando.Dispose()
    End Sub

    Sub InicializaDatos()
        txtFecha.Text = ""
        txtEquipo.Text = ""
        txtCompo.Text = ""
        txtSiguiente.Text = ""
        txtObserva.Text = ""
        txtIncidencia.Text = ""
        txtOrigen.Text = ""
        txtConsecuencia.Text = ""
    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        If txtEquipo.Text <> "" Then
            lblEstado.Text = "modificando"
            grpAceptaCancela.Visible = True
            grpModifica.Visible = False
            tabMantiene.Enabled = True
        End If
    End Sub

    Private Sub btnAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadir.Click
        lblEstado.Text = "añadiendo"
        grpAceptaCancela.Visible = True
        grpModifica.Visible = False
        tabMantiene.Enabled = True
        InicializaDatos()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        LlamadoDesde = ""
        lblEstado.Text = "consultando"
        grpAceptaCancela.Visible = False
        grpModifica.Visible = True
        tabMantiene.Enabled = False
        InicializaDatos()
    End Sub

    Private Sub listaMantiene_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listaMantiene.SelectedIndexChanged
    End Sub

    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        varTipoManto = "pr"
    End Sub

    Private Sub btnCor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        varTipoManto = "co"
    End Sub

    Private Sub btnBuscaFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaFecha.Click
        ' Con el form "SeleccionaFecha" se busca una fecha y con ella se calcula cuál sería la próxima revisión.
        ' Es distinto de btnBuscaSiguiente_Click, que solo cambia la próxima revisión. En este se actualizan los 2 campos de fecha.
        SeleccionaFecha.ShowDialog()
        ' An empty varFechaBuscada leaves both date fields unchanged.
        If varFechaBuscada <> "" Then
            txtFecha.Text = varFechaBuscada
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub btnBuscaSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaSiguiente.Click
        SeleccionaFecha.ShowDialog()
        ' Only the next revision changes here; txtFecha and varFrecuencia are left alone.
        If varFechaBuscada <> "" Then
            txtSiguiente.Text = varFechaBuscada
        End If
    End Sub

    Private Sub btnBuscaEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaEquipo.Click
        varValorBuscado = "equipos"
        strSQL = "Select codigoequipo, denominacion from equipos order by denominacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varEquipo = varCodigoBuscado
            txtEquipo.Text = varValorBuscado
            ' Components are filtered by equipment, so picking an equipment goes straight on to
            ' picking one of its components.
            btnBuscaCompo_Click(Me, EventArgs.Empty)
        End If
    End Sub

    Private Sub btnBuscaCompo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaCompo.Click
        varValorBuscado = "componentes"
        ' varEquipo must already hold a code; the query text is built from it.
        strSQL = "Select codigocomponente, actuacion from componentes where codigoequipo = " & varEquipo & " order by actuacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varComponente = varCodigoBuscado
            txtCompo.Text = varValorBuscado
            ' al seleccionar el componente, buscamos su frecuencia de mantenimiento
            strSQL = "SELECT frecuencia  FROM componentes where codigocomponente=" & varComponente
            varFrecuencia = DevuelveValor(strSQL)
            ' CDate throws if txtFecha does not hold a valid date.
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub txtFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFecha.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter recalculates the next revision from the typed date with the current frequency.
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim varBorrar As String
        If listaMantiene.FocusedItem Is Nothing Then Exit Sub
        ' SubItems 3 and 5 are the equipo and componente columns, in the order set in the
        ' designer.
        varBorrar = "¿QUIERES BORRAR EL SIGUIENTE MANTENIMIENTO?:" & vbCrLf & vbCrLf & listaMantiene.FocusedItem.SubItems(3).Text & " / " & listaMantiene.FocusedItem.SubItems(5).Text & vbCrLf & vbCrLf & "¿ESTAS COMPLETAMENTE SEGURO?"
        If MsgBox(varBorrar, MsgBoxStyle.YesNo, "!! A T E C I Ó N !!") = MsgBoxResult.Yes Then
            strSQL = "delete from mantenimientos where codigo =" & varRevision
            ejecutaSQL(strSQL)
            CargaMantenimientos()
        End If
    End Sub

    Private Sub txtFecha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFecha.TextChanged
    End Sub

    Private Sub btnVerHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerHistorico.Click
        ' The toggle state lives in the button text, so both strings must match exactly.
        If btnVerHistorico.Text = "ver histórico" Then
            ' 658 makes the form tall enough to show the history list at y 421; 416 hides it
            ' again.
            Me.Height = 658
            btnVerHistorico.Text = "cerrar histórico"
            CargaMantenimientos()
        Else
            btnVerHistorico.Text = "ver histórico"
            Me.Height = 416
        End If
    End Sub
End Class
