<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ventana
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
        Me.components = New System.ComponentModel.Container()
        Me.Tecla1 = New System.Windows.Forms.Button()
        Me.Tecla2 = New System.Windows.Forms.Button()
        Me.Tecla3 = New System.Windows.Forms.Button()
        Me.Tecla4 = New System.Windows.Forms.Button()
        Me.Ayuda = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Tecla1
        '
        Me.Tecla1.BackColor = System.Drawing.Color.White
        Me.Tecla1.FlatAppearance.BorderSize = 0
        Me.Tecla1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tecla1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla1.Location = New System.Drawing.Point(12, 12)
        Me.Tecla1.Name = "Tecla1"
        Me.Tecla1.Size = New System.Drawing.Size(100, 35)
        Me.Tecla1.TabIndex = 0
        Me.Tecla1.Text = "^c"
        Me.Tecla1.UseVisualStyleBackColor = False
        '
        'Tecla2
        '
        Me.Tecla2.BackColor = System.Drawing.Color.White
        Me.Tecla2.FlatAppearance.BorderSize = 0
        Me.Tecla2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tecla2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla2.Location = New System.Drawing.Point(118, 12)
        Me.Tecla2.Name = "Tecla2"
        Me.Tecla2.Size = New System.Drawing.Size(100, 35)
        Me.Tecla2.TabIndex = 1
        Me.Tecla2.Text = "^v"
        Me.Tecla2.UseVisualStyleBackColor = False
        '
        'Tecla3
        '
        Me.Tecla3.BackColor = System.Drawing.Color.White
        Me.Tecla3.FlatAppearance.BorderSize = 0
        Me.Tecla3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tecla3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla3.Location = New System.Drawing.Point(224, 12)
        Me.Tecla3.Name = "Tecla3"
        Me.Tecla3.Size = New System.Drawing.Size(100, 35)
        Me.Tecla3.TabIndex = 2
        Me.Tecla3.Text = "^x"
        Me.Tecla3.UseVisualStyleBackColor = False
        '
        'Tecla4
        '
        Me.Tecla4.BackColor = System.Drawing.Color.White
        Me.Tecla4.FlatAppearance.BorderSize = 0
        Me.Tecla4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tecla4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tecla4.Location = New System.Drawing.Point(330, 12)
        Me.Tecla4.Name = "Tecla4"
        Me.Tecla4.Size = New System.Drawing.Size(100, 35)
        Me.Tecla4.TabIndex = 3
        Me.Tecla4.Text = "^z"
        Me.Tecla4.UseVisualStyleBackColor = False
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.White
        Me.Ayuda.FlatAppearance.BorderSize = 0
        Me.Ayuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ayuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.Location = New System.Drawing.Point(12, 53)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(418, 35)
        Me.Ayuda.TabIndex = 4
        Me.Ayuda.Text = "Ayuda"
        Me.Ayuda.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Ventana
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(442, 100)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.Tecla4)
        Me.Controls.Add(Me.Tecla3)
        Me.Controls.Add(Me.Tecla2)
        Me.Controls.Add(Me.Tecla1)
        Me.Name = "Ventana"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comunicación serial"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tecla1 As Button
    Friend WithEvents Tecla2 As Button
    Friend WithEvents Tecla3 As Button
    Friend WithEvents Tecla4 As Button
    Friend WithEvents Ayuda As Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As Timer
End Class
