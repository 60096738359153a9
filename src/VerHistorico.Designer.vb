<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerHistorico
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerHistorico))
        Me.listaMantiene = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.fecha = New System.Windows.Forms.ColumnHeader
        Me.equipo = New System.Windows.Forms.ColumnHeader
        Me.actuacion = New System.Windows.Forms.ColumnHeader
        Me.incidencia = New System.Windows.Forms.ColumnHeader
        Me.origen = New System.Windows.Forms.ColumnHeader
        Me.consecuencia = New System.Windows.Forms.ColumnHeader
        Me.observaciones = New System.Windows.Forms.ColumnHeader
        Me.tipo = New System.Windows.Forms.ColumnHeader
        Me.tabMantiene = New System.Windows.Forms.TabControl
        Me.tabpagePreviene = New System.Windows.Forms.TabPage
        Me.grpPreviene = New System.Windows.Forms.GroupBox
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtObserva = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFecha = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblBuque = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tabMantiene.SuspendLayout()
        Me.tabpagePreviene.SuspendLayout()
        Me.grpPreviene.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'listaMantiene
        '
        Me.listaMantiene.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listaMantiene.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaMantiene.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo, Me.fecha, Me.equipo, Me.actuacion, Me.incidencia, Me.origen, Me.consecuencia, Me.observaciones, Me.tipo})
        Me.listaMantiene.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaMantiene.FullRowSelect = True
        Me.listaMantiene.GridLines = True
        Me.listaMantiene.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listaMantiene.Location = New System.Drawing.Point(10, 66)
        Me.listaMantiene.Name = "listaMantiene"
        Me.listaMantiene.Size = New System.Drawing.Size(964, 320)
        Me.listaMantiene.TabIndex = 68
        Me.listaMantiene.UseCompatibleStateImageBehavior = False
        Me.listaMantiene.View = System.Windows.Forms.View.Details
        '
        'codigo
        '
        Me.codigo.Text = ""
        Me.codigo.Width = 1
        '
        'fecha
        '
        Me.fecha.Text = "fecha"
        Me.fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fecha.Width = 100
        '
        'equipo
        '
        Me.equipo.Text = "equipo"
        Me.equipo.Width = 178
        '
        'actuacion
        '
        Me.actuacion.Text = "actuacion"
        Me.actuacion.Width = 219
        '
        'incidencia
        '
        Me.incidencia.Text = "incidencia"
        Me.incidencia.Width = 200
        '
        'origen
        '
        Me.origen.Text = "origen"
        Me.origen.Width = 200
        '
        'consecuencia
        '
        Me.consecuencia.Text = "consecuencia"
        Me.consecuencia.Width = 1
        '
        'observaciones
        '
        Me.observaciones.Text = "observaciones"
        Me.observaciones.Width = 1
        '
        'tipo
        '
        Me.tipo.Text = "tipo"
        '
        'tabMantiene
        '
        Me.tabMantiene.Controls.Add(Me.tabpagePreviene)
        Me.tabMantiene.Enabled = False
        Me.tabMantiene.Location = New System.Drawing.Point(16, 392)
        Me.tabMantiene.Name = "tabMantiene"
        Me.tabMantiene.SelectedIndex = 0
        Me.tabMantiene.Size = New System.Drawing.Size(958, 268)
        Me.tabMantiene.TabIndex = 70
        '
        'tabpagePreviene
        '
        Me.tabpagePreviene.Controls.Add(Me.grpPreviene)
        Me.tabpagePreviene.Controls.Add(Me.Label10)
        Me.tabpagePreviene.Controls.Add(Me.Label6)
        Me.tabpagePreviene.Controls.Add(Me.txtEquipo)
        Me.tabpagePreviene.Controls.Add(Me.txtCompo)
        Me.tabpagePreviene.Controls.Add(Me.Label1)
        Me.tabpagePreviene.Controls.Add(Me.txtObserva)
        Me.tabpagePreviene.Controls.Add(Me.Label5)
        Me.tabpagePreviene.Controls.Add(Me.txtFecha)
        Me.tabpagePreviene.Location = New System.Drawing.Point(4, 22)
        Me.tabpagePreviene.Name = "tabpagePreviene"
        Me.tabpagePreviene.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpagePreviene.Size = New System.Drawing.Size(950, 242)
        Me.tabpagePreviene.TabIndex = 0
        Me.tabpagePreviene.Text = "Detalle"
        Me.tabpagePreviene.UseVisualStyleBackColor = True
        '
        'grpPreviene
        '
        Me.grpPreviene.BackColor = System.Drawing.Color.White
        Me.grpPreviene.Controls.Add(Me.Label7)
        Me.grpPreviene.Controls.Add(Me.txtOrigen)
        Me.grpPreviene.Controls.Add(Me.Label8)
        Me.grpPreviene.Controls.Add(Me.txtConsecuencia)
        Me.grpPreviene.Controls.Add(Me.Label9)
        Me.grpPreviene.Controls.Add(Me.txtIncidencia)
        Me.grpPreviene.Location = New System.Drawing.Point(438, 87)
        Me.grpPreviene.Name = "grpPreviene"
        Me.grpPreviene.Size = New System.Drawing.Size(511, 143)
        Me.grpPreviene.TabIndex = 77
        Me.grpPreviene.TabStop = False
        Me.grpPreviene.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 60)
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
        Me.txtOrigen.Location = New System.Drawing.Point(125, 58)
        Me.txtOrigen.MaxLength = 50
        Me.txtOrigen.Name = "txtOrigen"
        Me.txtOrigen.Size = New System.Drawing.Size(370, 24)
        Me.txtOrigen.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 99)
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
        Me.txtConsecuencia.Location = New System.Drawing.Point(125, 97)
        Me.txtConsecuencia.MaxLength = 50
        Me.txtConsecuencia.Name = "txtConsecuencia"
        Me.txtConsecuencia.Size = New System.Drawing.Size(370, 24)
        Me.txtConsecuencia.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 14)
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
        Me.txtIncidencia.Location = New System.Drawing.Point(125, 14)
        Me.txtIncidencia.MaxLength = 50
        Me.txtIncidencia.Name = "txtIncidencia"
        Me.txtIncidencia.Size = New System.Drawing.Size(370, 24)
        Me.txtIncidencia.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(202, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 18)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "Equipo"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 18)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Actuación"
        '
        'txtEquipo
        '
        Me.txtEquipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEquipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEquipo.Enabled = False
        Me.txtEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEquipo.Location = New System.Drawing.Point(262, 13)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.Size = New System.Drawing.Size(671, 24)
        Me.txtEquipo.TabIndex = 2
        '
        'txtCompo
        '
        Me.txtCompo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCompo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompo.Enabled = False
        Me.txtCompo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompo.Location = New System.Drawing.Point(99, 47)
        Me.txtCompo.Name = "txtCompo"
        Me.txtCompo.Size = New System.Drawing.Size(834, 24)
        Me.txtCompo.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 82)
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
        Me.txtObserva.Location = New System.Drawing.Point(14, 103)
        Me.txtObserva.MaxLength = 250
        Me.txtObserva.Multiline = True
        Me.txtObserva.Name = "txtObserva"
        Me.txtObserva.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObserva.Size = New System.Drawing.Size(405, 128)
        Me.txtObserva.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 15)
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(853, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.BackColor = System.Drawing.Color.White
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.ForeColor = System.Drawing.Color.Teal
        Me.lblBuque.Location = New System.Drawing.Point(10, 9)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(664, 33)
        Me.lblBuque.TabIndex = 73
        Me.lblBuque.Text = "HISTÓRICO DE ACTUACIONES REALIZADAS"
        Me.lblBuque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(15, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(950, 2)
        Me.Label4.TabIndex = 72
        '
        'VerHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(986, 672)
        Me.Controls.Add(Me.lblBuque)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabMantiene)
        Me.Controls.Add(Me.listaMantiene)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VerHistorico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Histórico"
        Me.tabMantiene.ResumeLayout(False)
        Me.tabpagePreviene.ResumeLayout(False)
        Me.tabpagePreviene.PerformLayout()
        Me.grpPreviene.ResumeLayout(False)
        Me.grpPreviene.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listaMantiene As System.Windows.Forms.ListView
    Friend WithEvents fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents actuacion As System.Windows.Forms.ColumnHeader
    Friend WithEvents incidencia As System.Windows.Forms.ColumnHeader
    Friend WithEvents origen As System.Windows.Forms.ColumnHeader
    Friend WithEvents consecuencia As System.Windows.Forms.ColumnHeader
    Friend WithEvents observaciones As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabMantiene As System.Windows.Forms.TabControl
    Friend WithEvents tabpagePreviene As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOrigen As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtConsecuencia As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtIncidencia As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEquipo As System.Windows.Forms.TextBox
    Friend WithEvents txtCompo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtObserva As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents grpPreviene As System.Windows.Forms.GroupBox
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents equipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents tipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
