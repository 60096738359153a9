<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeleccionaFecha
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
        Me.calendario = New System.Windows.Forms.MonthCalendar
        Me.btnSelecciona = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'calendario
        '
        Me.calendario.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calendario.Location = New System.Drawing.Point(18, 18)
        Me.calendario.MaxSelectionCount = 1
        Me.calendario.Name = "calendario"
        Me.calendario.TabIndex = 0
        '
        'btnSelecciona
        '
        Me.btnSelecciona.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnSelecciona.FlatAppearance.BorderSize = 0
        Me.btnSelecciona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelecciona.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelecciona.ForeColor = System.Drawing.Color.White
        Me.btnSelecciona.Location = New System.Drawing.Point(18, 130)
        Me.btnSelecciona.Name = "btnSelecciona"
        Me.btnSelecciona.Size = New System.Drawing.Size(110, 28)
        Me.btnSelecciona.TabIndex = 1
        Me.btnSelecciona.Text = "seleccionar"
        Me.btnSelecciona.UseVisualStyleBackColor = False
        '
        'SeleccionaFecha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(146, 172)
        Me.Controls.Add(Me.btnSelecciona)
        Me.Controls.Add(Me.calendario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SeleccionaFecha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "fecha"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents calendario As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnSelecciona As System.Windows.Forms.Button
End Class
