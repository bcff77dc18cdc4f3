<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.No = New System.Windows.Forms.Button()
        Me.Si = New System.Windows.Forms.Button()
        Me.Cerrar = New System.Windows.Forms.PictureBox()
        CType(Me.Cerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(153, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " Desea salir ?"
        '
        'No
        '
        Me.No.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.No.FlatAppearance.BorderSize = 0
        Me.No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.No.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.No.ForeColor = System.Drawing.Color.White
        Me.No.Location = New System.Drawing.Point(59, 96)
        Me.No.Name = "No"
        Me.No.Size = New System.Drawing.Size(120, 36)
        Me.No.TabIndex = 20
        Me.No.Text = "No"
        Me.No.UseVisualStyleBackColor = False
        '
        'Si
        '
        Me.Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Si.FlatAppearance.BorderSize = 0
        Me.Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Si.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.Si.ForeColor = System.Drawing.Color.White
        Me.Si.Location = New System.Drawing.Point(223, 96)
        Me.Si.Name = "Si"
        Me.Si.Size = New System.Drawing.Size(120, 36)
        Me.Si.TabIndex = 21
        Me.Si.Text = "Si"
        Me.Si.UseVisualStyleBackColor = False
        '
        'Cerrar
        '
        Me.Cerrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Cerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cerrar.Image = CType(resources.GetObject("Cerrar.Image"), System.Drawing.Image)
        Me.Cerrar.Location = New System.Drawing.Point(371, 12)
        Me.Cerrar.Name = "Cerrar"
        Me.Cerrar.Size = New System.Drawing.Size(16, 16)
        Me.Cerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Cerrar.TabIndex = 23
        Me.Cerrar.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(399, 179)
        Me.Controls.Add(Me.Cerrar)
        Me.Controls.Add(Me.Si)
        Me.Controls.Add(Me.No)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form3"
        CType(Me.Cerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents No As Button
    Friend WithEvents Si As Button
    Friend WithEvents Cerrar As PictureBox
End Class
