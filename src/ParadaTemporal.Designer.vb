<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParadaTemporal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ParadaTemporal))
        Me.lblBuque = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblEstado = New System.Windows.Forms.Label
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.txtFecha = New System.Windows.Forms.TextBox
        Me.btnBuscaFecha = New System.Windows.Forms.Button
        Me.grpAnula = New System.Windows.Forms.GroupBox
        Me.bntSi = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grpAnula.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBuque
        '
        Me.lblBuque.AutoSize = True
        Me.lblBuque.BackColor = System.Drawing.Color.White
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.ForeColor = System.Drawing.Color.Teal
        Me.lblBuque.Location = New System.Drawing.Point(24, 20)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(372, 31)
        Me.lblBuque.TabIndex = 37
        Me.lblBuque.Text = "Establecer parada temporal"
        Me.lblBuque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(27, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(530, 2)
        Me.Label4.TabIndex = 38
        '
        'lblEstado
        '
        Me.lblEstado.BackColor = System.Drawing.Color.White
        Me.lblEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.ForeColor = System.Drawing.Color.Gray
        Me.lblEstado.Location = New System.Drawing.Point(25, 88)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(502, 56)
        Me.lblEstado.TabIndex = 69
        Me.lblEstado.Text = "aplaza los mantenimientos previstos hasta la siguiente fecha:"
        Me.lblEstado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(323, 156)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 30)
        Me.btnAceptar.TabIndex = 70
        Me.btnAceptar.Text = "Guardar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Location = New System.Drawing.Point(162, 159)
        Me.txtFecha.MaxLength = 10
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(93, 24)
        Me.txtFecha.TabIndex = 71
        Me.txtFecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBuscaFecha
        '
        Me.btnBuscaFecha.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnBuscaFecha.FlatAppearance.BorderSize = 0
        Me.btnBuscaFecha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuscaFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscaFecha.ForeColor = System.Drawing.Color.White
        Me.btnBuscaFecha.Location = New System.Drawing.Point(261, 159)
        Me.btnBuscaFecha.Name = "btnBuscaFecha"
        Me.btnBuscaFecha.Size = New System.Drawing.Size(32, 24)
        Me.btnBuscaFecha.TabIndex = 78
        Me.btnBuscaFecha.Text = "F"
        Me.btnBuscaFecha.UseVisualStyleBackColor = False
        '
        'grpAnula
        '
        Me.grpAnula.Controls.Add(Me.bntSi)
        Me.grpAnula.Controls.Add(Me.Label1)
        Me.grpAnula.Location = New System.Drawing.Point(24, 192)
        Me.grpAnula.Name = "grpAnula"
        Me.grpAnula.Size = New System.Drawing.Size(503, 73)
        Me.grpAnula.TabIndex = 79
        Me.grpAnula.TabStop = False
        Me.grpAnula.Visible = False
        '
        'bntSi
        '
        Me.bntSi.BackColor = System.Drawing.Color.DodgerBlue
        Me.bntSi.FlatAppearance.BorderSize = 0
        Me.bntSi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bntSi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntSi.ForeColor = System.Drawing.Color.White
        Me.bntSi.Location = New System.Drawing.Point(328, 27)
        Me.bntSi.Name = "bntSi"
        Me.bntSi.Size = New System.Drawing.Size(138, 24)
        Me.bntSi.TabIndex = 79
        Me.bntSi.Text = "ANULAR"
        Me.bntSi.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(21, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 40)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "¿anulamos esta parada?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(446, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'ParadaTemporal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(590, 277)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.grpAnula)
        Me.Controls.Add(Me.btnBuscaFecha)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblBuque)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ParadaTemporal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parada Temporal"
        Me.grpAnula.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscaFecha As System.Windows.Forms.Button
    Friend WithEvents grpAnula As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bntSi As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
