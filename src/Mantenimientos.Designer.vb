<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mantenimientos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mantenimientos))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblBuque = New System.Windows.Forms.Label()
        Me.listaEquipos = New System.Windows.Forms.ListView()
        Me.numero = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.equipo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fecha = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpDatos = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tabMantiene = New System.Windows.Forms.TabControl()
        Me.tabpagePreviene = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtActua = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSiguiente = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtObserva = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.TextBox()
        Me.tabpageCorrectivo = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.listaMantenimientos = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.listaRevisiones = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.grpDatos.SuspendLayout()
        Me.tabMantiene.SuspendLayout()
        Me.tabpagePreviene.SuspendLayout()
        Me.tabpageCorrectivo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(30, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(950, 2)
        Me.Label4.TabIndex = 26
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.BackColor = System.Drawing.Color.White
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.ForeColor = System.Drawing.Color.Teal
        Me.lblBuque.Location = New System.Drawing.Point(27, 20)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(407, 33)
        Me.lblBuque.TabIndex = 25
        Me.lblBuque.Text = "Mantenimientos por equipos"
        Me.lblBuque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'listaEquipos
        '
        Me.listaEquipos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.listaEquipos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaEquipos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.numero, Me.equipo, Me.fecha})
        Me.listaEquipos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaEquipos.FullRowSelect = True
        Me.listaEquipos.GridLines = True
        Me.listaEquipos.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.listaEquipos.Location = New System.Drawing.Point(33, 101)
        Me.listaEquipos.Name = "listaEquipos"
        Me.listaEquipos.Size = New System.Drawing.Size(399, 280)
        Me.listaEquipos.TabIndex = 32
        Me.listaEquipos.UseCompatibleStateImageBehavior = False
        Me.listaEquipos.View = System.Windows.Forms.View.Details
        '
        'numero
        '
        Me.numero.Text = ""
        Me.numero.Width = 1
        '
        'equipo
        '
        Me.equipo.Text = "equipo"
        Me.equipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.equipo.Width = 312
        '
        'fecha
        '
        Me.fecha.Text = "fecha revisión"
        Me.fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fecha.Width = 46
        '
        'grpDatos
        '
        Me.grpDatos.Controls.Add(Me.Label12)
        Me.grpDatos.Controls.Add(Me.tabMantiene)
        Me.grpDatos.Controls.Add(Me.listaMantenimientos)
        Me.grpDatos.Location = New System.Drawing.Point(449, 75)
        Me.grpDatos.Name = "grpDatos"
        Me.grpDatos.Size = New System.Drawing.Size(532, 542)
        Me.grpDatos.TabIndex = 33
        Me.grpDatos.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Teal
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(9, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(504, 18)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "HISTÓRICO DE ACTUALIZACIONES REALIZADAS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabMantiene
        '
        Me.tabMantiene.Controls.Add(Me.tabpagePreviene)
        Me.tabMantiene.Controls.Add(Me.tabpageCorrectivo)
        Me.tabMantiene.Location = New System.Drawing.Point(6, 246)
        Me.tabMantiene.Name = "tabMantiene"
        Me.tabMantiene.SelectedIndex = 0
        Me.tabMantiene.Size = New System.Drawing.Size(506, 290)
        Me.tabMantiene.TabIndex = 53
        '
        'tabpagePreviene
        '
        Me.tabpagePreviene.Controls.Add(Me.Label3)
        Me.tabpagePreviene.Controls.Add(Me.txtActua)
        Me.tabpagePreviene.Controls.Add(Me.Label2)
        Me.tabpagePreviene.Controls.Add(Me.txtSiguiente)
        Me.tabpagePreviene.Controls.Add(Me.Label1)
        Me.tabpagePreviene.Controls.Add(Me.txtObserva)
        Me.tabpagePreviene.Controls.Add(Me.Label5)
        Me.tabpagePreviene.Controls.Add(Me.txtFecha)
        Me.tabpagePreviene.Location = New System.Drawing.Point(4, 22)
        Me.tabpagePreviene.Name = "tabpagePreviene"
        Me.tabpagePreviene.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpagePreviene.Size = New System.Drawing.Size(498, 264)
        Me.tabpagePreviene.TabIndex = 0
        Me.tabpagePreviene.Text = "Preventivos"
        Me.tabpagePreviene.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 18)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Actuación"
        '
        'txtActua
        '
        Me.txtActua.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtActua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtActua.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActua.Location = New System.Drawing.Point(141, 64)
        Me.txtActua.Name = "txtActua"
        Me.txtActua.Size = New System.Drawing.Size(329, 24)
        Me.txtActua.TabIndex = 57
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(247, 20)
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
        Me.txtSiguiente.Location = New System.Drawing.Point(377, 18)
        Me.txtSiguiente.Name = "txtSiguiente"
        Me.txtSiguiente.Size = New System.Drawing.Size(93, 24)
        Me.txtSiguiente.TabIndex = 55
        Me.txtSiguiente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 105)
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
        Me.txtObserva.Location = New System.Drawing.Point(141, 105)
        Me.txtObserva.Multiline = True
        Me.txtObserva.Name = "txtObserva"
        Me.txtObserva.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObserva.Size = New System.Drawing.Size(329, 79)
        Me.txtObserva.TabIndex = 53
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 18)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Fecha realización"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Location = New System.Drawing.Point(141, 20)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(93, 24)
        Me.txtFecha.TabIndex = 51
        Me.txtFecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabpageCorrectivo
        '
        Me.tabpageCorrectivo.Controls.Add(Me.Label7)
        Me.tabpageCorrectivo.Controls.Add(Me.Label6)
        Me.tabpageCorrectivo.Controls.Add(Me.TextBox2)
        Me.tabpageCorrectivo.Controls.Add(Me.TextBox1)
        Me.tabpageCorrectivo.Controls.Add(Me.Label8)
        Me.tabpageCorrectivo.Controls.Add(Me.TextBox3)
        Me.tabpageCorrectivo.Controls.Add(Me.Label9)
        Me.tabpageCorrectivo.Controls.Add(Me.TextBox4)
        Me.tabpageCorrectivo.Location = New System.Drawing.Point(4, 22)
        Me.tabpageCorrectivo.Name = "tabpageCorrectivo"
        Me.tabpageCorrectivo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageCorrectivo.Size = New System.Drawing.Size(498, 264)
        Me.tabpageCorrectivo.TabIndex = 1
        Me.tabpageCorrectivo.Text = "Correctivos"
        Me.tabpageCorrectivo.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 18)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "Consecuencia"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 18)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Incidencia"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(150, 176)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(329, 24)
        Me.TextBox2.TabIndex = 65
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(150, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(329, 24)
        Me.TextBox1.TabIndex = 65
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 18)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "Origen"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(150, 106)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(329, 45)
        Me.TextBox3.TabIndex = 61
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 18)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Fecha realización"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(150, 21)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(93, 24)
        Me.TextBox4.TabIndex = 59
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'listaMantenimientos
        '
        Me.listaMantenimientos.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listaMantenimientos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaMantenimientos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.listaMantenimientos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaMantenimientos.FullRowSelect = True
        Me.listaMantenimientos.GridLines = True
        Me.listaMantenimientos.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.listaMantenimientos.Location = New System.Drawing.Point(6, 26)
        Me.listaMantenimientos.Name = "listaMantenimientos"
        Me.listaMantenimientos.Size = New System.Drawing.Size(507, 203)
        Me.listaMantenimientos.TabIndex = 50
        Me.listaMantenimientos.UseCompatibleStateImageBehavior = False
        Me.listaMantenimientos.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 1
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "equipo"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 312
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "fecha revisión"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 46
        '
        'listaRevisiones
        '
        Me.listaRevisiones.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listaRevisiones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaRevisiones.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.listaRevisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaRevisiones.FullRowSelect = True
        Me.listaRevisiones.GridLines = True
        Me.listaRevisiones.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.listaRevisiones.Location = New System.Drawing.Point(33, 419)
        Me.listaRevisiones.Name = "listaRevisiones"
        Me.listaRevisiones.Size = New System.Drawing.Size(399, 187)
        Me.listaRevisiones.TabIndex = 34
        Me.listaRevisiones.UseCompatibleStateImageBehavior = False
        Me.listaRevisiones.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 1
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "equipo"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 312
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "fecha revisión"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 46
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(33, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(399, 18)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "EQUIPOS DE TRABAJO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(30, 398)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(399, 18)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "MANTENIMIENTOS A REALIZAR"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(863, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'Mantenimientos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1004, 630)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.listaRevisiones)
        Me.Controls.Add(Me.grpDatos)
        Me.Controls.Add(Me.listaEquipos)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblBuque)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Mantenimientos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimientos"
        Me.grpDatos.ResumeLayout(False)
        Me.tabMantiene.ResumeLayout(False)
        Me.tabpagePreviene.ResumeLayout(False)
        Me.tabpagePreviene.PerformLayout()
        Me.tabpageCorrectivo.ResumeLayout(False)
        Me.tabpageCorrectivo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents listaEquipos As System.Windows.Forms.ListView
    Friend WithEvents numero As System.Windows.Forms.ColumnHeader
    Friend WithEvents equipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpDatos As System.Windows.Forms.GroupBox
    Friend WithEvents listaMantenimientos As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabMantiene As System.Windows.Forms.TabControl
    Friend WithEvents tabpagePreviene As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents tabpageCorrectivo As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtObserva As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtActua As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSiguiente As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents listaRevisiones As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
