<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class altaempl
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
        Me.saldoe = New System.Windows.Forms.TextBox
        Me.puntose = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ANACIMIENTOALTAe = New System.Windows.Forms.TextBox
        Me.emailaltae = New System.Windows.Forms.TextBox
        Me.fechaaltae = New System.Windows.Forms.TextBox
        Me.telefonoaltae = New System.Windows.Forms.TextBox
        Me.apellidosaltae = New System.Windows.Forms.TextBox
        Me.nombrealtae = New System.Windows.Forms.TextBox
        Me.codaltae = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'saldoe
        '
        Me.saldoe.Location = New System.Drawing.Point(99, 197)
        Me.saldoe.Name = "saldoe"
        Me.saldoe.Size = New System.Drawing.Size(100, 20)
        Me.saldoe.TabIndex = 55
        '
        'puntose
        '
        Me.puntose.Location = New System.Drawing.Point(99, 172)
        Me.puntose.Name = "puntose"
        Me.puntose.Size = New System.Drawing.Size(100, 20)
        Me.puntose.TabIndex = 54
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Saldo"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Puntos"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Año Nacimiento"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Email"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Fecha Alta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Telefono"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Apellidos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Nombre"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Codigo"
        '
        'ANACIMIENTOALTAe
        '
        Me.ANACIMIENTOALTAe.Location = New System.Drawing.Point(99, 148)
        Me.ANACIMIENTOALTAe.Name = "ANACIMIENTOALTAe"
        Me.ANACIMIENTOALTAe.Size = New System.Drawing.Size(95, 20)
        Me.ANACIMIENTOALTAe.TabIndex = 44
        '
        'emailaltae
        '
        Me.emailaltae.Location = New System.Drawing.Point(99, 125)
        Me.emailaltae.Name = "emailaltae"
        Me.emailaltae.Size = New System.Drawing.Size(217, 20)
        Me.emailaltae.TabIndex = 43
        '
        'fechaaltae
        '
        Me.fechaaltae.Enabled = False
        Me.fechaaltae.Location = New System.Drawing.Point(99, 101)
        Me.fechaaltae.Name = "fechaaltae"
        Me.fechaaltae.Size = New System.Drawing.Size(95, 20)
        Me.fechaaltae.TabIndex = 42
        '
        'telefonoaltae
        '
        Me.telefonoaltae.Location = New System.Drawing.Point(99, 78)
        Me.telefonoaltae.Name = "telefonoaltae"
        Me.telefonoaltae.Size = New System.Drawing.Size(95, 20)
        Me.telefonoaltae.TabIndex = 41
        '
        'apellidosaltae
        '
        Me.apellidosaltae.Location = New System.Drawing.Point(99, 55)
        Me.apellidosaltae.Name = "apellidosaltae"
        Me.apellidosaltae.Size = New System.Drawing.Size(217, 20)
        Me.apellidosaltae.TabIndex = 40
        '
        'nombrealtae
        '
        Me.nombrealtae.Location = New System.Drawing.Point(99, 32)
        Me.nombrealtae.Name = "nombrealtae"
        Me.nombrealtae.Size = New System.Drawing.Size(217, 20)
        Me.nombrealtae.TabIndex = 39
        '
        'codaltae
        '
        Me.codaltae.Enabled = False
        Me.codaltae.Location = New System.Drawing.Point(99, 8)
        Me.codaltae.Name = "codaltae"
        Me.codaltae.Size = New System.Drawing.Size(95, 20)
        Me.codaltae.TabIndex = 38
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(99, 235)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 23)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Tomar Huella"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(99, 264)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 28)
        Me.Button3.TabIndex = 56
        Me.Button3.Text = "Guardar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(291, 197)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(51, 21)
        Me.Combo1.TabIndex = 58
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(242, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "Nivel"
        '
        'Text9
        '
        Me.Text9.Location = New System.Drawing.Point(437, 264)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(8, 20)
        Me.Text9.TabIndex = 60
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(431, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 28)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'altaempl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(540, 313)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.saldoe)
        Me.Controls.Add(Me.puntose)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ANACIMIENTOALTAe)
        Me.Controls.Add(Me.emailaltae)
        Me.Controls.Add(Me.fechaaltae)
        Me.Controls.Add(Me.telefonoaltae)
        Me.Controls.Add(Me.apellidosaltae)
        Me.Controls.Add(Me.nombrealtae)
        Me.Controls.Add(Me.codaltae)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "altaempl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     Alta Empleados"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents saldoe As System.Windows.Forms.TextBox
    Friend WithEvents puntose As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ANACIMIENTOALTAe As System.Windows.Forms.TextBox
    Friend WithEvents emailaltae As System.Windows.Forms.TextBox
    Friend WithEvents fechaaltae As System.Windows.Forms.TextBox
    Friend WithEvents telefonoaltae As System.Windows.Forms.TextBox
    Friend WithEvents apellidosaltae As System.Windows.Forms.TextBox
    Friend WithEvents nombrealtae As System.Windows.Forms.TextBox
    Friend WithEvents codaltae As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
