<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class forma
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.check1 = New System.Windows.Forms.CheckBox
        Me.check3 = New System.Windows.Forms.CheckBox
        Me.check2 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(385, 149)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'check1
        '
        Me.check1.AutoSize = True
        Me.check1.Location = New System.Drawing.Point(31, 58)
        Me.check1.Name = "check1"
        Me.check1.Size = New System.Drawing.Size(183, 17)
        Me.check1.TabIndex = 1
        Me.check1.Text = "Pedir Identificacion al Iniciar JALRENOR"
        Me.check1.UseVisualStyleBackColor = True
        '
        'check3
        '
        Me.check3.AutoSize = True
        Me.check3.Location = New System.Drawing.Point(31, 81)
        Me.check3.Name = "check3"
        Me.check3.Size = New System.Drawing.Size(196, 17)
        Me.check3.TabIndex = 2
        Me.check3.Text = "Identificacion Automatica por Huella"
        Me.check3.UseVisualStyleBackColor = True
        '
        'check2
        '
        Me.check2.AutoSize = True
        Me.check2.Location = New System.Drawing.Point(31, 104)
        Me.check2.Name = "check2"
        Me.check2.Size = New System.Drawing.Size(153, 17)
        Me.check2.TabIndex = 3
        Me.check2.Text = "Restringir Acceso a Menus"
        Me.check2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(45, 139)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 33)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Acceso a Menus"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'forma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(472, 184)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.check2)
        Me.Controls.Add(Me.check3)
        Me.Controls.Add(Me.check1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "forma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     Accesos a JALRENOR"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents check1 As System.Windows.Forms.CheckBox
    Friend WithEvents check3 As System.Windows.Forms.CheckBox
    Friend WithEvents check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
