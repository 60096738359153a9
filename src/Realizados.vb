' Records maintenance work that has been carried out and reschedules the next revision of the
' component involved. On load the form enters add mode and fills itself from the pending revision
' whose code is already in varRevision. The history panel lists every mantenimientos row, and
' clicking a row loads that entry into the fields for viewing or editing. lblEstado's text
' ("añadiendo", "modificando" or "consultando") is the mode that btnAceptar_Click reads to choose
' between INSERT and UPDATE. Saving a new entry also replaces the component's row in revisiones
' and refreshes MenuPrincipal before the form closes.
Imports System.Data.SqlServerCe
Public Class Realizados
    ''' <summary>
    ''' Written to the tipo column on insert; Load sets it to "co".
    ''' </summary>
    Public varTipoManto
    ''' <summary>
    ''' Days between a revision and the next one. It comes from the loaded revision, the clicked
    ''' list row or the chosen component, and it drives every computation of txtSiguiente.
    ''' </summary>
    Public varFrecuencia As Integer

    Public Sub New()
        InitializeComponent()
        ' These two handlers have no Handles clause, so they are attached here; adding Handles as
        ' well would make each click run them twice.
        AddHandler listaMantiene.Click, AddressOf listaMantiene_Click
        AddHandler btnAceptar.Click, AddressOf btnAceptar_Click
    End Sub

    Private Sub Realizados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        varTipoManto = "co"
        ' Add mode must be set before CargaConcreto, because btnAñadir_Click clears the fields and
        ' would wipe the prefilled values.
        btnAñadir_Click(Me, EventArgs.Empty)
        CargaConcreto()
        Me.Top = MenuPrincipal.Top
        ' Replaces the scheduled date that CargaConcreto put here with today. txtSiguiente keeps
        ' the value computed from the scheduled date, not from today.
        txtFecha.Text = Format(Now(), "Short date")
    End Sub

    ''' <summary>
    ''' Prefills equipment, component and dates from the revisiones row coded varRevision, joined to
    ''' its equipment and component.
    ''' </summary>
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

        ' If several rows matched, the last one read would win; with none, the fields stay as
        ' InicializaDatos left them.
        If Not varDataReader.IsClosed Then
            While varDataReader.Read
                varEquipo = varDataReader("codigoequipo")
                varComponente = varDataReader("codigocomponente")
                txtFecha.Text = varDataReader("proximarevision")
                txtEquipo.Text = varDataReader("denominacion")
                txtCompo.Text = varDataReader("actuacion")
                varFrecuencia = varDataReader("frecuencia")
                ' Next revision = scheduled date + frecuencia days; for example, a revision due on
                ' day D with frecuencia 30 gives D + 30. The Date is turned into text in the
                ' current culture.
                txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
            End While
        End If
        varDataReader.Close()
        cnConexion.Close()
        cnConexion.Dispose()
        cmComando.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the history list with every maintenance entry, oldest date first. The outer joins keep
    ''' entries whose equipment or component no longer exists.
    ''' </summary>
    Sub CargaMantenimientos()
        Dim cnConexion As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cnConexion.Open()
        Dim varDataReader As SqlCeDataReader
        strSQL = "SELECT mantenimientos.codigo, mantenimientos.fecha, mantenimientos.codigoequipo, equipos.denominacion, mantenimientos.codigocomponente, componentes.actuacion, mantenimientos.actuacionrealizada, componentes.frecuencia" & _
            " FROM mantenimientos LEFT OUTER JOIN componentes ON mantenimientos.codigocomponente = componentes.codigocomponente LEFT OUTER JOIN equipos ON mantenimientos.codigoequipo = equipos.codigoequipo" & _
            " ORDER BY mantenimientos.fecha"
        Dim cmComando As New SqlCeCommand(strSQL, cnConexion)
        varDataReader = cmComando.ExecuteReader

        ' The column order of RealizadosPreventivos: codigo, fecha, codequipo, equipo, codcompo,
        ' componente, actuacion, siguiente (the frequency). Without its equipment or component row
        ' an entry shows those cells empty.
        listaMantiene.Items.Clear()
        ' Suspends redrawing while rows are added; EndUpdate below repaints once.
        listaMantiene.BeginUpdate()
        While varDataReader.Read
            ' The item's own text is codigo, so it is SubItems(0), and every later Add takes the
            ' next index.
            elementoLista = listaMantiene.Items.Add(varDataReader("codigo"))
            elementoLista.SubItems.Add(varDataReader("fecha"))
            elementoLista.SubItems.Add(varDataReader("codigoequipo"))
            elementoLista.SubItems.Add(varDataReader("denominacion") & "")
            elementoLista.SubItems.Add(varDataReader("codigocomponente"))
            elementoLista.SubItems.Add(varDataReader("actuacion") & "")
            elementoLista.SubItems.Add(varDataReader("actuacionrealizada"))
            ' An empty frequency here becomes 0 through Val in listaMantiene_Click, so Siguiente
            ' would then equal Fecha.
            elementoLista.SubItems.Add(varDataReader("frecuencia") & "")
        End While
        varDataReader.Close()
        listaMantiene.EndUpdate()
        cnConexion.Close()
        cnConexion.Dispose()
        cmComando.Dispose()
    End Sub

    Private Sub listaMantiene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SubItems follow the column order of CargaMantenimientos: 0 codigo, 2 equipment code,
        ' 3 equipment, 4 component code, 5 component, 7 frequency.
        varRevision = listaMantiene.FocusedItem.SubItems(0).Text
        varEquipo = listaMantiene.FocusedItem.SubItems(2).Text
        varComponente = listaMantiene.FocusedItem.SubItems(4).Text
        ' The ids and the frequency are taken from the list row, so later edits and date
        ' computations use that entry's values.
        varFrecuencia = Val(listaMantiene.FocusedItem.SubItems(7).Text)
        ' Clearing first means any field not set by the query below stays empty rather than
        ' keeping the previous entry's text.
        InicializaDatos()
        Dim cnConexion As New SqlCeConnection(System.Configuration.ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cnConexion.Open()
        Dim varDataReader As SqlCeDataReader
        strSQL = "SELECT fecha, siguiente, incidencia, origen, consecuencia, observaciones FROM mantenimientos WHERE codigo = @codigo"
        Dim cmComando As New SqlCeCommand(strSQL, cnConexion)
        cmComando.Parameters.AddWithValue("@codigo", varRevision)
        varDataReader = cmComando.ExecuteReader
        While varDataReader.Read
            txtFecha.Text = varDataReader("fecha")
            txtSiguiente.Text = varDataReader("siguiente")
            ' Names come from the clicked row, so no join is needed in this query.
            txtEquipo.Text = listaMantiene.FocusedItem.SubItems(3).Text
            txtCompo.Text = listaMantiene.FocusedItem.SubItems(5).Text
            txtIncidencia.Text = varDataReader("incidencia") & ""
            txtOrigen.Text = varDataReader("origen") & ""
            txtConsecuencia.Text = varDataReader("consecuencia") & ""
            txtObserva.Text = varDataReader("observaciones") & ""
        End While
        varDataReader.Close()
        cnConexion.Close()
        cnConexion.Dispose()
        cmComando.Dispose()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The same required fields as in RealizadosPreventivos, both dates parsing.
        If txtFecha.Text <> "" And txtEquipo.Text <> "" And txtCompo.Text <> "" And txtSiguiente.Text <> "" And IsDate(txtFecha.Text) And IsDate(txtSiguiente.Text) Then
            If lblEstado.Text = "modificando" Then
                ' varRevision holds the code of the history row loaded before "Modificar".
                strSQL = "UPDATE mantenimientos SET fecha = @fecha, codigoequipo = @equipo, codigocomponente = @componente, incidencia = @incidencia, origen = @origen, consecuencia = @consecuencia, observaciones = @observaciones, siguiente = @siguiente WHERE codigo = @codigo"
            Else
                ' The new code is one above the current maximum; for example, a maximum of 41
                ' gives 42.
                varRevision = CInt(DevuelveValor("SELECT MAX(codigo) AS codigo FROM mantenimientos")) + 1
                strSQL = "INSERT INTO mantenimientos (codigo, fecha, codigoequipo, codigocomponente, incidencia, origen, consecuencia, observaciones, siguiente, tipo) VALUES (@codigo, @fecha, @equipo, @componente, @incidencia, @origen, @consecuencia, @observaciones, @siguiente, @tipo)"
            End If
            ' Both statements get the same parameter list. The UPDATE does not reference @tipo, so
            ' editing keeps the stored type.
            ejecutaSQL(strSQL, "@codigo", varRevision, "@fecha", CDate(txtFecha.Text), "@equipo", varEquipo, "@componente", varComponente, _
                       "@incidencia", txtIncidencia.Text, "@origen", txtOrigen.Text, "@consecuencia", txtConsecuencia.Text, _
                       "@observaciones", txtObserva.Text, "@siguiente", CDate(txtSiguiente.Text), "@tipo", varTipoManto)

            ' Only a new entry reschedules; editing a history row leaves revisiones untouched.
            If lblEstado.Text = "añadiendo" Then
                ' As in RealizadosPreventivos, the component's pending revision is replaced by one
                ' at the next date.
                RegistrosAfectados = ejecutaSQL("DELETE FROM revisiones WHERE codigocomponente = @componente", "@componente", varComponente)
                ' varRevision now holds the new revisiones code and no longer refers to the
                ' maintenance row; this is harmless only because the form closes next.
                varRevision = CInt(DevuelveValor("SELECT MAX(codigo) AS codigo FROM revisiones")) + 1
                ejecutaSQL("INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (@codigo, @equipo, @componente, @siguiente)", _
                           "@codigo", varRevision, "@equipo", varEquipo, "@componente", varComponente, "@siguiente", CDate(txtSiguiente.Text))
            End If

            ' Refreshes the main menu's list of revisions so the new date shows before this form
            ' closes.
            MenuPrincipal.CargaRevisiones()
            Me.Close()
        Else
            ' The message is also shown when both dates are filled but one of them does not parse.
            MsgBox("Para poder guardar los datos es obligatorio introducir:" & vbCrLf & "Fecha" & vbCrLf & "Equipo" & vbCrLf & "Actuación" & vbCrLf & "Siguiente revisión", MsgBoxStyle.OkOnly, "! ! A T E N C I Ó N  ! !")
        End If
    End Sub

    ''' <summary>
    ''' Only the text boxes are cleared; varEquipo, varComponente and varFrecuencia keep their last
    ''' values.
    ''' </summary>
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

    ''' <summary>
    ''' Editing is allowed only once an entry is shown, which is tested through a non-empty
    ''' equipment field.
    ''' </summary>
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

    ''' <summary>
    ''' Returns to view mode, disables the edit tab and clears LlamadoDesde along with the fields.
    ''' </summary>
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
        ' An empty varFechaBuscada is treated as a cancelled dialog, and nothing changes.
        If varFechaBuscada <> "" Then
            txtFecha.Text = varFechaBuscada
            ' Uses the frequency of the last loaded row or chosen component; if that is 0, both
            ' dates end up equal.
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub btnBuscaSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaSiguiente.Click
        SeleccionaFecha.ShowDialog()
        If varFechaBuscada <> "" Then
            txtSiguiente.Text = varFechaBuscada
        End If
    End Sub

    Private Sub btnBuscaEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaEquipo.Click
        ' varValorBuscado tells MuestraDatos which table it is listing and receives the chosen
        ' text back; strSQL supplies the query, and varCodigoBuscado receives the code.
        varValorBuscado = "equipos"
        strSQL = "Select codigoequipo, denominacion from equipos order by denominacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varEquipo = varCodigoBuscado
            txtEquipo.Text = varValorBuscado
            ' Choosing equipment opens the component picker straight away, filtered to that
            ' equipment.
            btnBuscaCompo_Click(Me, EventArgs.Empty)
        End If
    End Sub

    Private Sub btnBuscaCompo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscaCompo.Click
        varValorBuscado = "componentes"
        ' Only components belonging to the equipment in varEquipo are offered.
        strSQL = "Select codigocomponente, actuacion from componentes where codigoequipo = " & varEquipo & " order by actuacion"
        MuestraDatos.ShowDialog()
        If varValorBuscado <> "" Then
            varComponente = varCodigoBuscado
            txtCompo.Text = varValorBuscado
            ' al seleccionar el componente, buscamos su frecuencia de mantenimiento
            strSQL = "SELECT frecuencia  FROM componentes where codigocomponente=" & varComponente
            ' The chosen component's frequency replaces the previous one, so later date
            ' computations follow the new component.
            varFrecuencia = DevuelveValor(strSQL)
            ' Without a valid date in txtFecha the next revision is left for Enter or F to set.
            If IsDate(txtFecha.Text) Then txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub txtFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFecha.KeyPress
        ' Pressing Enter in the date box recomputes the next revision from the typed date.
        If e.KeyChar = ControlChars.Cr AndAlso IsDate(txtFecha.Text) Then
            txtSiguiente.Text = CDate(txtFecha.Text).AddDays(varFrecuencia)
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim varBorrar As String
        ' Nothing happens until a history row has focus.
        If listaMantiene.FocusedItem Is Nothing Then Exit Sub
        varBorrar = "¿QUIERES BORRAR EL SIGUIENTE MANTENIMIENTO?:" & vbCrLf & vbCrLf & listaMantiene.FocusedItem.SubItems(3).Text & " / " & listaMantiene.FocusedItem.SubItems(5).Text & vbCrLf & vbCrLf & "¿ESTAS COMPLETAMENTE SEGURO?"
        If MsgBox(varBorrar, MsgBoxStyle.YesNo, "!! A T E C I Ó N !!") = MsgBoxResult.Yes Then
            ' Deletes only the maintenance entry; the component's row in revisiones stays as it
            ' is.
            strSQL = "delete from mantenimientos where codigo =" & listaMantiene.FocusedItem.SubItems(0).Text
            ejecutaSQL(strSQL)
            ' Reloads the list so the deleted entry disappears.
            CargaMantenimientos()
        End If
    End Sub

    Private Sub txtFecha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFecha.TextChanged
    End Sub

    Private Sub btnVerHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerHistorico.Click
        ' The caption doubles as the toggle state, so changing either caption string breaks this
        ' test. The taller height reveals the history list, which is reloaded each time it opens.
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
