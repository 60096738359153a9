<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuPrincipal
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container
        Me.lblBuque = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblParada = New System.Windows.Forms.Label
        Me.listaRevisiones = New System.Windows.Forms.ListView
        Me.codigo = New System.Windows.Forms.ColumnHeader
        Me.codequipo = New System.Windows.Forms.ColumnHeader
        Me.equipo = New System.Windows.Forms.ColumnHeader
        Me.codcompo = New System.Windows.Forms.ColumnHeader
        Me.actuacion = New System.Windows.Forms.ColumnHeader
        Me.fecha = New System.Windows.Forms.ColumnHeader
        Me.menuLista = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuHistorico = New System.Windows.Forms.ToolStripMenuItem
        Me.btnPreventivo = New System.Windows.Forms.Button
        Me.btnCorrectivo = New System.Windows.Forms.Button
        Me.btnHistorico = New System.Windows.Forms.Button
        Me.btnParada = New System.Windows.Forms.Button
        Me.btnInforme = New System.Windows.Forms.Button
        Me.menuLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.BackColor = System.Drawing.Color.White
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.ForeColor = System.Drawing.Color.Teal
        Me.lblBuque.Location = New System.Drawing.Point(12, 9)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(405, 33)
        Me.lblBuque.TabIndex = 0
        Me.lblBuque.Text = "Revisiones pendientes"
        Me.lblBuque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(15, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(750, 2)
        Me.Label4.TabIndex = 1
        '
        'lblParada
        '
        Me.lblParada.AutoSize = True
        Me.lblParada.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParada.ForeColor = System.Drawing.Color.Red
        Me.lblParada.Location = New System.Drawing.Point(520, 20)
        Me.lblParada.Name = "lblParada"
        Me.lblParada.Size = New System.Drawing.Size(245, 20)
        Me.lblParada.TabIndex = 2
        Me.lblParada.Text = "PARADA TEMPORAL EN VIGOR"
        Me.lblParada.Visible = False
        '
        'listaRevisiones
        '
        Me.listaRevisiones.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listaRevisiones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaRevisiones.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo, Me.codequipo, Me.equipo, Me.codcompo, Me.actuacion, Me.fecha})
        Me.listaRevisiones.ContextMenuStrip = Me.menuLista
        Me.listaRevisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaRevisiones.FullRowSelect = True
        Me.listaRevisiones.GridLines = True
        Me.listaRevisiones.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listaRevisiones.Location = New System.Drawing.Point(15, 75)
        Me.listaRevisiones.MultiSelect = False
        Me.listaRevisiones.Name = "listaRevisiones"
        Me.listaRevisiones.Size = New System.Drawing.Size(750, 360)
        Me.listaRevisiones.TabIndex = 3
        Me.listaRevisiones.UseCompatibleStateImageBehavior = False
        Me.listaRevisiones.View = System.Windows.Forms.View.Details
        '
        'codigo
        '
        Me.codigo.Text = ""
        Me.codigo.Width = 1
        '
        'codequipo
        '
        Me.codequipo.Text = ""
        Me.codequipo.Width = 1
        '
        'equipo
        '
        Me.equipo.Text = "equipo"
        Me.equipo.Width = 250
        '
        'codcompo
        '
        Me.codcompo.Text = ""
        Me.codcompo.Width = 1
        '
        'actuacion
        '
        Me.actuacion.Text = "actuación"
        Me.actuacion.Width = 360
        '
        'fecha
        '
        Me.fecha.Text = "fecha revisión"
        Me.fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fecha.Width = 114
        '
        'menuLista
        '
        Me.menuLista.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHistorico})
        Me.menuLista.Name = "menuLista"
        Me.menuLista.Size = New System.Drawing.Size(130, 26)
        '
        'mnuHistorico
        '
        Me.mnuHistorico.Name = "mnuHistorico"
        Me.mnuHistorico.Size = New System.Drawing.Size(129, 22)
        Me.mnuHistorico.Text = "Histórico"
        '
        'btnPreventivo
        '
        Me.btnPreventivo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnPreventivo.FlatAppearance.BorderSize = 0
        Me.btnPreventivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreventivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreventivo.ForeColor = System.Drawing.Color.White
        Me.btnPreventivo.Location = New System.Drawing.Point(15, 450)
        Me.btnPreventivo.Name = "btnPreventivo"
        Me.btnPreventivo.Size = New System.Drawing.Size(142, 32)
        Me.btnPreventivo.TabIndex = 4
        Me.btnPreventivo.Text = "preventivo"
        Me.btnPreventivo.UseVisualStyleBackColor = False
        '
        'btnCorrectivo
        '
        Me.btnCorrectivo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnCorrectivo.FlatAppearance.BorderSize = 0
        Me.btnCorrectivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCorrectivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCorrectivo.ForeColor = System.Drawing.Color.White
        Me.btnCorrectivo.Location = New System.Drawing.Point(167, 450)
        Me.btnCorrectivo.Name = "btnCorrectivo"
        Me.btnCorrectivo.Size = New System.Drawing.Size(142, 32)
        Me.btnCorrectivo.TabIndex = 5
        Me.btnCorrectivo.Text = "correctivo"
        Me.btnCorrectivo.UseVisualStyleBackColor = False
        '
        'btnHistorico
        '
        Me.btnHistorico.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnHistorico.FlatAppearance.BorderSize = 0
        Me.btnHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHistorico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHistorico.ForeColor = System.Drawing.Color.White
        Me.btnHistorico.Location = New System.Drawing.Point(319, 450)
        Me.btnHistorico.Name = "btnHistorico"
        Me.btnHistorico.Size = New System.Drawing.Size(142, 32)
        Me.btnHistorico.TabIndex = 6
        Me.btnHistorico.Text = "histórico"
        Me.btnHistorico.UseVisualStyleBackColor = False
        '
        'btnParada
        '
        Me.btnParada.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnParada.FlatAppearance.BorderSize = 0
        Me.btnParada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnParada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParada.ForeColor = System.Drawing.Color.White
        Me.btnParada.Location = New System.Drawing.Point(471, 450)
        Me.btnParada.Name = "btnParada"
        Me.btnParada.Size = New System.Drawing.Size(142, 32)
        Me.btnParada.TabIndex = 7
        Me.btnParada.Text = "parada temporal"
        Me.btnParada.UseVisualStyleBackColor = False
        '
        'btnInforme
        '
        Me.btnInforme.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnInforme.FlatAppearance.BorderSize = 0
        Me.btnInforme.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInforme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInforme.ForeColor = System.Drawing.Color.White
        Me.btnInforme.Location = New System.Drawing.Point(623, 450)
        Me.btnInforme.Name = "btnInforme"
        Me.btnInforme.Size = New System.Drawing.Size(142, 32)
        Me.btnInforme.TabIndex = 8
        Me.btnInforme.Text = "informe"
        Me.btnInforme.UseVisualStyleBackColor = False
        '
        'MenuPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(780, 497)
        Me.Controls.Add(Me.btnInforme)
        Me.Controls.Add(Me.btnParada)
        Me.Controls.Add(Me.btnHistorico)
        Me.Controls.Add(Me.btnCorrectivo)
        Me.Controls.Add(Me.btnPreventivo)
        Me.Controls.Add(Me.listaRevisiones)
        Me.Controls.Add(Me.lblParada)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblBuque)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MenuPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimientos"
        Me.menuLista.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblParada As System.Windows.Forms.Label
    Friend WithEvents listaRevisiones As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents codequipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents equipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents codcompo As System.Windows.Forms.ColumnHeader
    Friend WithEvents actuacion As System.Windows.Forms.ColumnHeader
    Friend WithEvents fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents menuLista As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuHistorico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPreventivo As System.Windows.Forms.Button
    Friend WithEvents btnCorrectivo As System.Windows.Forms.Button
    Friend WithEvents btnHistorico As System.Windows.Forms.Button
    Friend WithEvents btnParada As System.Windows.Forms.Button
    Friend WithEvents btnInforme As System.Windows.Forms.Button
End Class
