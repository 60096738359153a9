<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Realizados
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Realizados))
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblBuque = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.listaMantiene = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.fecha = New System.Windows.Forms.ColumnHeader
        Me.codequipo = New System.Windows.Forms.ColumnHeader
        Me.equipo = New System.Windows.Forms.ColumnHeader
        Me.codcompo = New System.Windows.Forms.ColumnHeader
        Me.componente = New System.Windows.Forms.ColumnHeader
        Me.actuacion = New System.Windows.Forms.ColumnHeader
        Me.siguiente = New System.Windows.Forms.ColumnHeader
        Me.grpAceptaCancela = New System.Windows.Forms.GroupBox
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.grpModifica = New System.Windows.Forms.GroupBox
        Me.btnVerHistorico = New System.Windows.Forms.Button
        Me.btnEliminar = New System.Windows.Forms.Button
        Me.btnAñadir = New System.Windows.Forms.Button
        Me.btnModificar = New System.Windows.Forms.Button
        Me.tabMantiene = New System.Windows.Forms.TabControl
        Me.tabpagePreviene = New System.Windows.Forms.TabPage
        Me.btnBuscaSiguiente = New System.Windows.Forms.Button
        Me.btnBuscaEquipo = New System.Windows.Forms.Button
        Me.btnBuscaFecha = New System.Windows.Forms.Button
        Me.btnBuscaCompo = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtOrigen = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtConsecuencia = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtIncidencia = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtEquipo = New System.Windows.Forms.TextBox
        Me.txtCompo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSiguiente = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtObserva = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFecha = New System.Windows.Forms.TextBox
        Me.lblEstado = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grpAceptaCancela.SuspendLayout()
        Me.grpModifica.SuspendLayout()
        Me.tabMantiene.SuspendLayout()
        Me.tabpagePreviene.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(21, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(900, 2)
        Me.Label4.TabIndex = 35
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.BackColor = System.Drawing.Color.White
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.ForeColor = System.Drawing.Color.Teal
        Me.lblBuque.Location = New System.Drawing.Point(18, 9)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(398, 33)
        Me.lblBuque.TabIndex = 36
        Me.lblBuque.Text = "Mantenimientos correctivos"
        Me.lblBuque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Teal
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(25, 388)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(891, 30)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "HISTÓRICO DE ACTUACIONES REALIZADAS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'listaMantiene
        '
        Me.listaMantiene.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listaMantiene.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaMantiene.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo, Me.fecha, Me.codequipo, Me.equipo, Me.codcompo, Me.componente, Me.actuacion, Me.siguiente})
        Me.listaMantiene.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaMantiene.FullRowSelect = True
        Me.listaMantiene.GridLines = True
        Me.listaMantiene.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listaMantiene.Location = New System.Drawing.Point(24, 421)
        Me.listaMantiene.Name = "listaMantiene"
        Me.listaMantiene.Size = New System.Drawing.Size(897, 191)
        Me.listaMantiene.TabIndex = 64
        Me.listaMantiene.UseCompatibleStateImageBehavior = False
        Me.listaMantiene.View = System.Windows.Forms.View.Details
        '
        'codigo
        '
        Me.codigo.Text = "codigo"
        Me.codigo.Width = 1
        '
        'fecha
        '
        Me.fecha.Text = "fecha"
        Me.fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fecha.Width = 150
        '
        'codequipo
        '
        Me.codequipo.Text = "codequipo"
        Me.codequipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.codequipo.Width = 1
        '
        'equipo
        '
        Me.equipo.Text = "equipo"
        Me.equipo.Width = 200
        '
        'codcompo
        '
        Me.codcompo.Text = "codcompo"
        Me.codcompo.Width = 1
        '
        'componente
        '
        Me.componente.Text = "componente"
        Me.componente.Width = 500
        '
        'actuacion
        '
        Me.actuacion.Text = "a"
        Me.actuacion.Width = 1
        '
        'siguiente
        '
        Me.siguiente.Text = "siguiente"
        Me.siguiente.Width = 1
        '
        'grpAceptaCancela
        '
        Me.grpAceptaCancela.Controls.Add(Me.btnCancelar)
        Me.grpAceptaCancela.Controls.Add(Me.btnAceptar)
        Me.grpAceptaCancela.Location = New System.Drawing.Point(634, 340)
        Me.grpAceptaCancela.Name = "grpAceptaCancela"
        Me.grpAceptaCancela.Size = New System.Drawing.Size(279, 45)
        Me.grpAceptaCancela.TabIndex = 66
        Me.grpAceptaCancela.TabStop = False
        Me.grpAceptaCancela.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(6, 10)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(80, 30)
        Me.btnCancelar.TabIndex = 16
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(180, 10)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 30)
        Me.btnAceptar.TabIndex = 15
        Me.btnAceptar.Text = "Guardar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'grpModifica
        '
        Me.grpModifica.Controls.Add(Me.btnVerHistorico)
        Me.grpModifica.Controls.Add(Me.btnEliminar)
        Me.grpModifica.Controls.Add(Me.btnAñadir)
        Me.grpModifica.Controls.Add(Me.btnModificar)
        Me.grpModifica.Location = New System.Drawing.Point(24, 337)
        Me.grpModifica.Name = "grpModifica"
        Me.grpModifica.Size = New System.Drawing.Size(477, 48)
        Me.grpModifica.TabIndex = 67
        Me.grpModifica.TabStop = False
        '
        'btnVerHistorico
        '
        Me.btnVerHistorico.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnVerHistorico.FlatAppearance.BorderSize = 0
        Me.btnVerHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerHistorico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerHistorico.ForeColor = System.Drawing.Color.White
        Me.btnVerHistorico.Location = New System.Drawing.Point(352, 13)
        Me.btnVerHistorico.Name = "btnVerHistorico"
        Me.btnVerHistorico.Size = New System.Drawing.Size(111, 24)
        Me.btnVerHistorico.TabIndex = 78
        Me.btnVerHistorico.Text = "ver histórico"
        Me.btnVerHistorico.UseVisualStyleBackColor = False
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.Color.Red
        Me.btnEliminar.ForeColor = System.Drawing.Color.White
        Me.btnEliminar.Location = New System.Drawing.Point(9, 10)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(71, 30)
        Me.btnEliminar.TabIndex = 17
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.UseVisualStyleBackColor = False
        '
        'btnAñadir
        '
        Me.btnAñadir.Location = New System.Drawing.Point(128, 10)
        Me.btnAñadir.Name = "btnAñadir"
        Me.btnAñadir.Size = New System.Drawing.Size(80, 30)
        Me.btnAñadir.TabIndex = 16
        Me.btnAñadir.Text = "Añadir"
        Me.btnAñadir.UseVisualStyleBackColor = True
        '
        'btnModificar
        '
        Me.btnModificar.Location = New System.Drawing.Point(232, 10)
        Me.btnModificar.Name = "btnModificar"
        Me.btnModificar.Size = New System.Drawing.Size(80, 30)
        Me.btnModificar.TabIndex = 15
        Me.btnModificar.Text = "Modificar"
        Me.btnModificar.UseVisualStyleBackColor = True
        '
        'tabMantiene
        '
        Me.tabMantiene.Controls.Add(Me.tabpagePreviene)
        Me.tabMantiene.Enabled = False
        Me.tabMantiene.Location = New System.Drawing.Point(25, 63)
        Me.tabMantiene.Name = "tabMantiene"
        Me.tabMantiene.SelectedIndex = 0
        Me.tabMantiene.Size = New System.Drawing.Size(892, 268)
        Me.tabMantiene.TabIndex = 67
        '
        'tabpagePreviene
        '
        Me.tabpagePreviene.Controls.Add(Me.btnBuscaSiguiente)
        Me.tabpagePreviene.Controls.Add(Me.btnBuscaEquipo)
        Me.tabpagePreviene.Controls.Add(Me.btnBuscaFecha)
        Me.tabpagePreviene.Controls.Add(Me.btnBuscaCompo)
        Me.tabpagePreviene.Controls.Add(Me.Label7)
        Me.tabpagePreviene.Controls.Add(Me.txtOrigen)
        Me.tabpagePreviene.Controls.Add(Me.Label8)
        Me.tabpagePreviene.Controls.Add(Me.txtConsecuencia)
        Me.tabpagePreviene.Controls.Add(Me.Label9)
        Me.tabpagePreviene.Controls.Add(Me.txtIncidencia)
        Me.tabpagePreviene.Controls.Add(Me.Label10)
        Me.tabpagePreviene.Controls.Add(Me.Label6)
        Me.tabpagePreviene.Controls.Add(Me.txtEquipo)
        Me.tabpagePreviene.Controls.Add(Me.txtCompo)
        Me.tabpagePreviene.Controls.Add(Me.Label2)
        Me.tabpagePreviene.Controls.Add(Me.txtSiguiente)
        Me.tabpagePreviene.Controls.Add(Me.Label1)
        Me.tabpagePreviene.Controls.Add(Me.txtObserva)
        Me.tabpagePreviene.Controls.Add(Me.Label5)
        Me.tabpagePreviene.Controls.Add(Me.txtFecha)
        Me.tabpagePreviene.Location = New System.Drawing.Point(4, 22)
        Me.tabpagePreviene.Name = "tabpagePreviene"
        Me.tabpagePreviene.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpagePreviene.Size = New System.Drawing.Size(884, 242)
        Me.tabpagePreviene.TabIndex = 0
        Me.tabpagePreviene.Text = "Detalle"
        Me.tabpagePreviene.UseVisualStyleBackColor = True
        '
        'btnBuscaSiguiente
        '
        Me.btnBuscaSiguiente.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnBuscaSiguiente.FlatAppearance.BorderSize = 0
        Me.btnBuscaSiguiente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuscaSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscaSiguiente.ForeColor = System.Drawing.Color.White
        Me.btnBuscaSiguiente.Location = New System.Drawing.Point(809, 124)
        Me.btnBuscaSiguiente.Name = "btnBuscaSiguiente"
        Me.btnBuscaSiguiente.Size = New System.Drawing.Size(32, 24)
        Me.btnBuscaSiguiente.TabIndex = 78
        Me.btnBuscaSiguiente.Text = "F"
        Me.btnBuscaSiguiente.UseVisualStyleBackColor = False
        '
        'btnBuscaEquipo
        '
        Me.btnBuscaEquipo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnBuscaEquipo.FlatAppearance.BorderSize = 0
        Me.btnBuscaEquipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuscaEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscaEquipo.ForeColor = System.Drawing.Color.White
        Me.btnBuscaEquipo.Location = New System.Drawing.Point(809, 15)
        Me.btnBuscaEquipo.Name = "btnBuscaEquipo"
        Me.btnBuscaEquipo.Size = New System.Drawing.Size(32, 24)
        Me.btnBuscaEquipo.TabIndex = 77
        Me.btnBuscaEquipo.Text = "B"
        Me.btnBuscaEquipo.UseVisualStyleBackColor = False
        '
        'btnBuscaFecha
        '
        Me.btnBuscaFecha.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnBuscaFecha.FlatAppearance.BorderSize = 0
        Me.btnBuscaFecha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuscaFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscaFecha.ForeColor = System.Drawing.Color.White
        Me.btnBuscaFecha.Location = New System.Drawing.Point(182, 14)
        Me.btnBuscaFecha.Name = "btnBuscaFecha"
        Me.btnBuscaFecha.Size = New System.Drawing.Size(32, 24)
        Me.btnBuscaFecha.TabIndex = 77
        Me.btnBuscaFecha.Text = "F"
        Me.btnBuscaFecha.UseVisualStyleBackColor = False
        '
        'btnBuscaCompo
        '
        Me.btnBuscaCompo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnBuscaCompo.FlatAppearance.BorderSize = 0
        Me.btnBuscaCompo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuscaCompo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscaCompo.ForeColor = System.Drawing.Color.White
        Me.btnBuscaCompo.Location = New System.Drawing.Point(809, 68)
        Me.btnBuscaCompo.Name = "btnBuscaCompo"
        Me.btnBuscaCompo.Size = New System.Drawing.Size(32, 24)
        Me.btnBuscaCompo.TabIndex = 77
        Me.btnBuscaCompo.Text = "B"
        Me.btnBuscaCompo.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(204, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 18)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Origen"
        '
        'txtOrigen
        '
        Me.txtOrigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOrigen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigen.Location = New System.Drawing.Point(207, 207)
        Me.txtOrigen.MaxLength = 50
        Me.txtOrigen.Name = "txtOrigen"
        Me.txtOrigen.Size = New System.Drawing.Size(280, 24)
        Me.txtOrigen.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(521, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 18)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "Consecuencia"
        '
        'txtConsecuencia
        '
        Me.txtConsecuencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtConsecuencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConsecuencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConsecuencia.Location = New System.Drawing.Point(521, 207)
        Me.txtConsecuencia.MaxLength = 50
        Me.txtConsecuencia.Name = "txtConsecuencia"
        Me.txtConsecuencia.Size = New System.Drawing.Size(329, 24)
        Me.txtConsecuencia.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 18)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Incidencia"
        '
        'txtIncidencia
        '
        Me.txtIncidencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIncidencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIncidencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncidencia.Location = New System.Drawing.Point(14, 207)
        Me.txtIncidencia.MaxLength = 50
        Me.txtIncidencia.Name = "txtIncidencia"
        Me.txtIncidencia.Size = New System.Drawing.Size(174, 24)
        Me.txtIncidencia.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(272, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 18)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "Equipo"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 18)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Componente"
        '
        'txtEquipo
        '
        Me.txtEquipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEquipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEquipo.Enabled = False
        Me.txtEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEquipo.Location = New System.Drawing.Point(334, 15)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.Size = New System.Drawing.Size(469, 24)
        Me.txtEquipo.TabIndex = 2
        '
        'txtCompo
        '
        Me.txtCompo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCompo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompo.Enabled = False
        Me.txtCompo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompo.Location = New System.Drawing.Point(14, 68)
        Me.txtCompo.Name = "txtCompo"
        Me.txtCompo.Size = New System.Drawing.Size(789, 24)
        Me.txtCompo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(707, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Siguiente revisión"
        '
        'txtSiguiente
        '
        Me.txtSiguiente.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSiguiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiguiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiguiente.Location = New System.Drawing.Point(710, 124)
        Me.txtSiguiente.MaxLength = 10
        Me.txtSiguiente.Name = "txtSiguiente"
        Me.txtSiguiente.Size = New System.Drawing.Size(93, 24)
        Me.txtSiguiente.TabIndex = 6
        Me.txtSiguiente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 18)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Observaciones"
        '
        'txtObserva
        '
        Me.txtObserva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtObserva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtObserva.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObserva.Location = New System.Drawing.Point(14, 124)
        Me.txtObserva.MaxLength = 250
        Me.txtObserva.Multiline = True
        Me.txtObserva.Name = "txtObserva"
        Me.txtObserva.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObserva.Size = New System.Drawing.Size(662, 46)
        Me.txtObserva.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Fecha"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Location = New System.Drawing.Point(80, 13)
        Me.txtFecha.MaxLength = 10
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(98, 24)
        Me.txtFecha.TabIndex = 1
        Me.txtFecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblEstado
        '
        Me.lblEstado.AutoSize = True
        Me.lblEstado.BackColor = System.Drawing.Color.White
        Me.lblEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.ForeColor = System.Drawing.Color.Gray
        Me.lblEstado.Location = New System.Drawing.Point(639, 17)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(140, 25)
        Me.lblEstado.TabIndex = 68
        Me.lblEstado.Text = "consultando"
        Me.lblEstado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(469, -3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(310, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "hay controles no visibles en la parte inferior"
        Me.Label3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(800, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'Realizados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(933, 386)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.grpModifica)
        Me.Controls.Add(Me.tabMantiene)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.grpAceptaCancela)
        Me.Controls.Add(Me.listaMantiene)
        Me.Controls.Add(Me.lblBuque)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Realizados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Correctivos"
        Me.grpAceptaCancela.ResumeLayout(False)
        Me.grpModifica.ResumeLayout(False)
        Me.tabMantiene.ResumeLayout(False)
        Me.tabpagePreviene.ResumeLayout(False)
        Me.tabpagePreviene.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents listaMantiene As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents codequipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpAceptaCancela As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents grpModifica As System.Windows.Forms.GroupBox
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents btnAñadir As System.Windows.Forms.Button
    Friend WithEvents btnModificar As System.Windows.Forms.Button
    Friend WithEvents tabMantiene As System.Windows.Forms.TabControl
    Friend WithEvents tabpagePreviene As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSiguiente As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtObserva As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCompo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOrigen As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtConsecuencia As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtIncidencia As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscaCompo As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEquipo As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscaEquipo As System.Windows.Forms.Button
    Friend WithEvents btnBuscaFecha As System.Windows.Forms.Button
    Friend WithEvents equipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents codcompo As System.Windows.Forms.ColumnHeader
    Friend WithEvents componente As System.Windows.Forms.ColumnHeader
    Friend WithEvents actuacion As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents btnBuscaSiguiente As System.Windows.Forms.Button
    Friend WithEvents siguiente As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnVerHistorico As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
