<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class informeRevisiones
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
        Me.listaMantiene = New System.Windows.Forms.ListView()
        Me.numero = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.codigoequipo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.equipo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.codigocomponente = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.componente = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fecha = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnImprime = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'listaMantiene
        '
        Me.listaMantiene.BackColor = System.Drawing.Color.White
        Me.listaMantiene.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaMantiene.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.numero, Me.codigoequipo, Me.equipo, Me.codigocomponente, Me.componente, Me.fecha})
        Me.listaMantiene.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaMantiene.FullRowSelect = True
        Me.listaMantiene.GridLines = True
        Me.listaMantiene.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listaMantiene.Location = New System.Drawing.Point(33, 57)
        Me.listaMantiene.Name = "listaMantiene"
        Me.listaMantiene.Size = New System.Drawing.Size(752, 568)
        Me.listaMantiene.TabIndex = 2
        Me.listaMantiene.UseCompatibleStateImageBehavior = False
        Me.listaMantiene.View = System.Windows.Forms.View.Details
        '
        'numero
        '
        Me.numero.Text = ""
        Me.numero.Width = 1
        '
        'codigoequipo
        '
        Me.codigoequipo.Text = "equipo"
        Me.codigoequipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.codigoequipo.Width = 1
        '
        'equipo
        '
        Me.equipo.Text = "equipo"
        Me.equipo.Width = 300
        '
        'codigocomponente
        '
        Me.codigocomponente.Width = 1
        '
        'componente
        '
        Me.componente.Text = "componente"
        Me.componente.Width = 300
        '
        'fecha
        '
        Me.fecha.Text = "fecha revisión"
        Me.fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fecha.Width = 114
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(39, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(746, 32)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "PRÓXIMAS REVISIONES A EFECTUAR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnImprime
        '
        Me.btnImprime.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnImprime.FlatAppearance.BorderSize = 0
        Me.btnImprime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImprime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprime.ForeColor = System.Drawing.Color.White
        Me.btnImprime.Location = New System.Drawing.Point(340, 655)
        Me.btnImprime.Name = "btnImprime"
        Me.btnImprime.Size = New System.Drawing.Size(175, 32)
        Me.btnImprime.TabIndex = 13
        Me.btnImprime.Text = "IMPRIMIR"
        Me.btnImprime.UseVisualStyleBackColor = False
        '
        'informeRevisiones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(821, 699)
        Me.Controls.Add(Me.btnImprime)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.listaMantiene)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "informeRevisiones"
        Me.Text = "informe de revisiones"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents listaMantiene As System.Windows.Forms.ListView
    Friend WithEvents numero As System.Windows.Forms.ColumnHeader
    Friend WithEvents codigoequipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents equipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents codigocomponente As System.Windows.Forms.ColumnHeader
    Friend WithEvents componente As System.Windows.Forms.ColumnHeader
    Friend WithEvents fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnImprime As System.Windows.Forms.Button
End Class
