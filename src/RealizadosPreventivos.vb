''' <summary>
''' Records a completed preventive maintenance for the pending review whose code is in varRevision,
''' and can show, edit or delete past maintenance entries. On load the form enters adding mode,
''' fills the fields from that review through CargaConcreto, and Aceptar then writes a
''' mantenimientos row, replaces the component's pending reviews with one due on the "siguiente"
''' date, and refreshes MenuPrincipal. The methods share state through variables such as
''' varRevision, varEquipo, varComponente and strSQL, and through lblEstado, whose text ("añadiendo"
''' or "modificando") tells Aceptar whether to insert or update. varRevision changes meaning along
''' the way: it is the pending review on load, a history code after a list click, and the new codes
''' during the insert.
''' </summary>
Public Class RealizadosPreventivos

    ' Propiedades (variables públicas del formularios)
    Public varTipoManto
    Public varFrecuencia As Integer

    ' Procedimientos relacionados con la carga del formulario
    Private Sub RealizadosPreventivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        varTipoManto = "pr"
        Me.Top = MenuPrincipal.Top
        ' Adding mode must be set before CargaConcreto, because btnAñadir_Click clears the fields
        ' that CargaConcreto then fills.
        btnAñadir_Click(Me, System.EventArgs.Empty)
        CargaConcreto()
        LlamadoDesde = ""
        Me.ActiveControl = txtObserva
    End Sub
    Public Sub CargaConcreto()
        Dim CN As New System.Data.SqlServerCe.SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        CN.Open()
        ' The inner joins return nothing for a review whose equipment or component row is missing,
        ' so the fields stay empty. If several rows matched, the last row's values would remain.
        strSQL = "SELECT revisiones.codigoequipo, equipos.denominacion, revisiones.codigocomponente, componentes.actuacion, revisiones.fecharealizada, revisiones.proximarevision, revisiones.codigo, componentes.frecuencia FROM revisiones INNER JOIN equipos ON revisiones.codigoequipo = equipos.codigoequipo INNER JOIN componentes ON revisiones.codigocomponente = componentes.codigocomponente WHERE revisiones.codigo =" & varRevision

        Dim dr As System.Data.SqlServerCe.SqlCeDataReader
        Dim CMD As New System.Data.SqlServerCe.SqlCeCommand(strSQL, CN)
        dr = CMD.ExecuteReader
        If dr.IsClosed = False Then
            Do While dr.Read
                varEquipo = dr("codigoequipo")
                varComponente = dr("codigocomponente")
                txtFecha.Text = dr("proximarevision")
                ' An overdue date is replaced by today. For example, a review due 10 days ago with
                ' frequency 30 shows today in txtFecha and today plus 30 days in txtSiguiente.
                If CDate(txtFecha.Text) < Today Then txtFecha.Text = Format(Now, "Short date")
                txtEquipo.Text = dr("denominacion")
                txtCompo.Text = dr("actuacion")
                varFrecuencia = dr("frecuencia")
                txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
            Loop
        End If
        dr.Close()
        CN.Close()
        CN.Dispose()
        CMD.Dispose()
    End Sub
    Public Sub CargaMantenimientos()
        ' Errors are skipped statement by statement instead of being raised, so a failing read can
        ' leave the list partial.
        On Error Resume Next
        Dim CN As New System.Data.SqlServerCe.SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        CN.Open()
        strSQL = "SELECT mantenimientos.codigo, mantenimientos.fecha, mantenimientos.codigoequipo, equipos.denominacion, mantenimientos.codigocomponente, componentes.actuacion, Mantenimientos.actuacionrealizada, componentes.frecuencia FROM mantenimientos LEFT OUTER JOIN componentes ON mantenimientos.codigocomponente = componentes.codigocomponente LEFT OUTER JOIN  equipos ON mantenimientos.codigoequipo = equipos.codigoequipo  ORDER BY mantenimientos.fecha "
        Dim dr As System.Data.SqlServerCe.SqlCeDataReader
        Dim CMD As New System.Data.SqlServerCe.SqlCeCommand(strSQL, CN)
        dr = CMD.ExecuteReader
        ' Rows are cleared before each load, so reloading after a delete does not duplicate
        ' entries. Without its equipment or component row an entry shows those cells empty.
        listaMantiene.Items.Clear()
        ' BeginUpdate and EndUpdate suspend redrawing while rows are added.
        listaMantiene.BeginUpdate()
        If dr.IsClosed = False Then
            Do While dr.Read
                ' Column order is 0 codigo, 1 fecha, 2 codigoequipo, 3 denominacion, 4
                ' codigocomponente, 5 actuacion, 6 actuacionrealizada and 7 frecuencia.
                ' listaMantiene_Click and btnEliminar_Click read cells by these indexes.
                elementoLista = listaMantiene.Items.Add(dr("codigo"))
                elementoLista.SubItems.Add(dr("fecha"))
                elementoLista.SubItems.Add(dr("codigoequipo"))
                elementoLista.SubItems.Add(dr("denominacion") & "")
                elementoLista.SubItems.Add(dr("codigocomponente"))
                elementoLista.SubItems.Add(dr("actuacion") & "")
                elementoLista.SubItems.Add(dr("actuacionrealizada"))
                elementoLista.SubItems.Add(dr("frecuencia") & "")
            Loop
        End If
        dr.Close()
        listaMantiene.EndUpdate()
        CN.Close()
        CN.Dispose()
        CMD.Dispose()
    End Sub

    ' Procedimientos de gestion de datos
    Private Sub listaMantiene_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles listaMantiene.Click
        On Error Resume Next
        ' From here on varRevision holds the history row's code, and btnModificar then updates
        ' that row.
        varRevision = listaMantiene.FocusedItem.SubItems(0).Text
        varEquipo = listaMantiene.FocusedItem.SubItems(2).Text
        varComponente = listaMantiene.FocusedItem.SubItems(4).Text
        varFrecuencia = listaMantiene.FocusedItem.SubItems(7).Text
        ' The clearing also empties txtSiguiente, which is not refilled below. Aceptar requires
        ' it, so a date must be entered before saving a modification.
        InicializaDatos()
        Dim CN As New System.Data.SqlServerCe.SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        CN.Open()
        strSQL = "select * from mantenimientos where codigo =" & varRevision
        Dim dr As System.Data.SqlServerCe.SqlCeDataReader
        Dim CMD As New System.Data.SqlServerCe.SqlCeCommand(strSQL, CN)
        dr = CMD.ExecuteReader
        Do While dr.Read
            txtFecha.Text = dr("fecha")
            ' The equipment and component names come from the list row, not from this query.
            txtEquipo.Text = listaMantiene.FocusedItem.SubItems(3).Text
            txtCompo.Text = listaMantiene.FocusedItem.SubItems(5).Text
            txtObserva.Text = dr("observaciones")
        Loop
        dr.Close()
        CN.Close()
        CN.Dispose()
        CMD.Dispose()
    End Sub
    Public Sub InicializaDatos()
        txtFecha.Text = ""
        txtEquipo.Text = ""
        txtCompo.Text = ""
        txtSiguiente.Text = ""
        txtObserva.Text = ""
    End Sub

    ' Procedimientos relacionados con los botones de la pantalla (barra inferior)
    Private Sub btnModificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        ' Editing is only allowed once an entry is loaded, which is shown by a non-empty equipment
        ' name.
        If txtEquipo.Text <> "" Then
            lblEstado.Text = "modificando"
            grpAceptaCancela.Visible = True
            grpModifica.Visible = False
            tabMantiene.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Also run on load, so the form opens in adding mode with cleared fields.
    ''' </summary>
    Private Sub btnAñadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAñadir.Click
        lblEstado.Text = "añadiendo"
        grpAceptaCancela.Visible = True
        grpModifica.Visible = False
        tabMantiene.Enabled = True
        InicializaDatos()
    End Sub
    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        LlamadoDesde = ""
        Me.Close()
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        On Error Resume Next
        ' All fields except the observations must be filled, and both dates must parse.
        If txtFecha.Text <> "" And txtEquipo.Text <> "" And txtCompo.Text <> "" And txtSiguiente.Text <> "" And IsDate(txtFecha.Text) And IsDate(txtSiguiente.Text) Then
            If lblEstado.Text = "modificando" Then
                ' varRevision holds the code of the history row loaded before "Modificar"; only that
                ' row changes, and the pending review stays as it is.
                ejecutaSQL("UPDATE mantenimientos SET fecha = @fecha, codigoequipo = @equipo, codigocomponente = @componente, observaciones = @observaciones, siguiente = @siguiente WHERE codigo = @codigo", _
                           "@codigo", varRevision, "@fecha", CDate(txtFecha.Text), "@equipo", varEquipo, "@componente", varComponente, _
                           "@observaciones", txtObserva.Text, "@siguiente", CDate(txtSiguiente.Text))
                ' Err comes from On Error Resume Next. On failure the message is shown and the
                ' form stays open.
                If Err.Number = 0 Then Me.Close() Else MsgBox(Err.Description, MsgBoxStyle.OkOnly, "! ! A T E N C I Ó N  ! !")
                Exit Sub
            End If
            ' crear el mantenimiento
            strSQL = "SELECT MAX(codigo) AS codigo FROM mantenimientos"
            ' The new code is one more than the current maximum; a maximum of 41 gives 42.
            varRevision = CInt(DevuelveValor(strSQL)) + 1
            ' Single quotes in the observations are doubled, so it's becomes 'it''s'. The tipo
            ' column gets varTipoManto, which is "pr" unless btnCor_Click changed it.
            strSQL = "INSERT INTO mantenimientos (codigo,fecha,codigoequipo,codigocomponente,observaciones,siguiente,tipo) VALUES (" & varRevision & "," & Convier(txtFecha.Text, 3) & "," & varEquipo & "," & varComponente & ",'" & Replace(txtObserva.Text, "'", "''") & "'," & Convier(txtSiguiente.Text, 3) & ",'" & varTipoManto & "') "
            ejecutaSQL(strSQL)
            ' A failed step so far stops here, before the pending review is touched, and the form
            ' stays open with what was typed.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OkOnly, "! ! A T E N C I Ó N  ! !") : Exit Sub

            'buscar la revisión a borrar
            strSQL = "delete from revisiones where codigocomponente =" & varComponente
            RegistrosAfectados = ejecutaSQL(strSQL)

            ' crear la revisión
            strSQL = "SELECT MAX(codigo) AS codigo FROM revisiones"
            ' varRevision is reused to hold the new review's code.
            varRevision = CInt(DevuelveValor(strSQL)) + 1
            strSQL = "INSERT INTO revisiones (codigo,codigoequipo,codigocomponente,proximarevision) VALUES (" & varRevision & "," & varEquipo & "," & varComponente & "," & Convier(txtSiguiente.Text, 3) & ") "
            ejecutaSQL(strSQL)

            ' The main menu's review list is reloaded so that it shows the new due date.
            MenuPrincipal.CargaRevisiones()
            Me.Close()
        Else
            MsgBox("Para poder guardar los datos es obligatorio introducir:" & vbCrLf & "Fecha" & vbCrLf & "Equipo" & vbCrLf & "Actuación" & vbCrLf & "Siguiente revisión", MsgBoxStyle.OkOnly, "! ! A T E N C I Ó N  ! !")
        End If

    End Sub
    Private Sub listaMantiene_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listaMantiene.SelectedIndexChanged
    End Sub

    ' Procedimientos relacionados con los botones que cargan los valores en campos
    Private Sub btnPre_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sets the maintenance type code stored in the tipo column on insert.
        varTipoManto = "pr"
    End Sub
    Private Sub btnCor_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        varTipoManto = "co"
    End Sub
    Private Sub btnBuscaFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaFecha.Click
        ' The dialog returns its choice in varFechaBuscada, and an empty value means nothing was
        ' picked.
        SeleccionaFecha.ShowDialog()
        If varFechaBuscada <> "" Then
            txtFecha.Text = varFechaBuscada
            ' Choosing a new done date moves the next date to that date plus the frequency.
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub
    Private Sub btnBuscaSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaSiguiente.Click
        SeleccionaFecha.ShowDialog()
        ' Only the next date changes here, and nothing is recalculated.
        If varFechaBuscada <> "" Then txtSiguiente.Text = varFechaBuscada
    End Sub
    Private Sub btnBuscaEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaEquipo.Click
        ' MuestraDatos shows the rows of the query left in strSQL. Afterwards, a non-empty
        ' varValorBuscado is taken as the chosen name and varCodigoBuscado as its code.
        varValorBuscado = "equipos"
        strSQL = "Select codigoequipo, denominacion from equipos order by denominacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varEquipo = varCodigoBuscado
            txtEquipo.Text = varValorBuscado
            ' The component picker opens at once, because its query is filtered by the equipment
            ' just chosen.
            btnBuscaCompo_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
    Private Sub btnBuscaCompo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaCompo.Click
        varValorBuscado = "componentes"
        strSQL = "Select codigocomponente, actuacion from componentes where codigoequipo = " & varEquipo & " order by actuacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varComponente = varCodigoBuscado
            txtCompo.Text = varValorBuscado
            strSQL = "SELECT frecuencia  FROM componentes where codigocomponente=" & varComponente
            ' The frequency is stored so that later date changes can use it.
            varFrecuencia = DevuelveValor(strSQL)
            ' This recalculates from the date already in txtFecha, when that field holds a valid
            ' date.
            If IsDate(txtFecha.Text) Then txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub
    Private Sub txtFecha_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFecha.KeyPress
        If e.KeyChar = ControlChars.Cr AndAlso IsDate(txtFecha.Text) Then
            ' On Enter the next date is recalculated from the loaded component's frequency.
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' Does nothing when no history row has focus.
        If listaMantiene.FocusedItem Is Nothing Then Exit Sub
        Select Case MsgBox("¿QUIERES BORRAR EL SIGUIENTE MANTENIMIENTO?:" & vbCrLf & vbCrLf & listaMantiene.FocusedItem.SubItems(3).Text & " / " & listaMantiene.FocusedItem.SubItems(5).Text & vbCrLf & vbCrLf & "¿ESTAS COMPLETAMENTE SEGURO?", MsgBoxStyle.YesNo, "!! A T E C I Ó N !!")
            Case MsgBoxResult.Yes
                ' The code of the focused history row, the one named in the question.
                strSQL = "delete from mantenimientos where codigo =" & listaMantiene.FocusedItem.SubItems(0).Text
                ejecutaSQL(strSQL)
                ' The list is reloaded so the deleted entry disappears. Pending reviews are not
                ' changed.
                CargaMantenimientos()
            Case MsgBoxResult.No
                'nada
        End Select
    End Sub
    Private Sub txtFecha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFecha.TextChanged

    End Sub
    Private Sub btnVerHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerHistorico.Click
        ' The button text serves as the toggle state. Opening the history enlarges the form to
        ' show the list and reloads it each time.
        If btnVerHistorico.Text = "ver histórico" Then
            Me.Height = 658
            btnVerHistorico.Text = "cerrar histórico"
            CargaMantenimientos()
        Else
            btnVerHistorico.Text = "ver histórico"
            Me.Height = 416
        End If
    End Sub
End Class
