<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class altacliente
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
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ANACIMIENTOALTA = New System.Windows.Forms.TextBox
        Me.emailalta = New System.Windows.Forms.TextBox
        Me.faltaalta = New System.Windows.Forms.TextBox
        Me.telefonoalta = New System.Windows.Forms.TextBox
        Me.apellidosalta = New System.Windows.Forms.TextBox
        Me.nombrealta = New System.Windows.Forms.TextBox
        Me.codalta = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.puntos = New System.Windows.Forms.TextBox
        Me.saldo = New System.Windows.Forms.TextBox
        Me.comentarios = New System.Windows.Forms.TextBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.sin_usar = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.dto = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.tipot = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.local = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.yo = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Nif = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.direccion = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Año Nacimiento"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Email"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(496, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Fecha Alta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Telefono"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Apellidos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Nombre"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Codigo"
        '
        'ANACIMIENTOALTA
        '
        Me.ANACIMIENTOALTA.Location = New System.Drawing.Point(107, 156)
        Me.ANACIMIENTOALTA.Name = "ANACIMIENTOALTA"
        Me.ANACIMIENTOALTA.Size = New System.Drawing.Size(101, 20)
        Me.ANACIMIENTOALTA.TabIndex = 25
        '
        'emailalta
        '
        Me.emailalta.Location = New System.Drawing.Point(107, 133)
        Me.emailalta.Name = "emailalta"
        Me.emailalta.Size = New System.Drawing.Size(217, 20)
        Me.emailalta.TabIndex = 24
        '
        'faltaalta
        '
        Me.faltaalta.Enabled = False
        Me.faltaalta.Location = New System.Drawing.Point(573, 16)
        Me.faltaalta.Name = "faltaalta"
        Me.faltaalta.Size = New System.Drawing.Size(101, 20)
        Me.faltaalta.TabIndex = 23
        '
        'telefonoalta
        '
        Me.telefonoalta.Location = New System.Drawing.Point(107, 86)
        Me.telefonoalta.Name = "telefonoalta"
        Me.telefonoalta.Size = New System.Drawing.Size(101, 20)
        Me.telefonoalta.TabIndex = 22
        '
        'apellidosalta
        '
        Me.apellidosalta.Location = New System.Drawing.Point(107, 63)
        Me.apellidosalta.Name = "apellidosalta"
        Me.apellidosalta.Size = New System.Drawing.Size(217, 20)
        Me.apellidosalta.TabIndex = 21
        '
        'nombrealta
        '
        Me.nombrealta.Location = New System.Drawing.Point(107, 40)
        Me.nombrealta.Name = "nombrealta"
        Me.nombrealta.Size = New System.Drawing.Size(217, 20)
        Me.nombrealta.TabIndex = 20
        '
        'codalta
        '
        Me.codalta.Enabled = False
        Me.codalta.Location = New System.Drawing.Point(107, 16)
        Me.codalta.Name = "codalta"
        Me.codalta.Size = New System.Drawing.Size(101, 20)
        Me.codalta.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Puntos"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Saldo"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Comentarios"
        '
        'puntos
        '
        Me.puntos.Location = New System.Drawing.Point(107, 180)
        Me.puntos.Name = "puntos"
        Me.puntos.Size = New System.Drawing.Size(100, 20)
        Me.puntos.TabIndex = 36
        '
        'saldo
        '
        Me.saldo.Location = New System.Drawing.Point(107, 205)
        Me.saldo.Name = "saldo"
        Me.saldo.Size = New System.Drawing.Size(100, 20)
        Me.saldo.TabIndex = 37
        '
        'comentarios
        '
        Me.comentarios.Location = New System.Drawing.Point(107, 228)
        Me.comentarios.MaxLength = 159
        Me.comentarios.Multiline = True
        Me.comentarios.Name = "comentarios"
        Me.comentarios.Size = New System.Drawing.Size(567, 63)
        Me.comentarios.TabIndex = 38
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(554, 297)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(120, 17)
        Me.Check1.TabIndex = 39
        Me.Check1.Text = "Tarjeta Promocional"
        Me.Check1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.sin_usar)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.dto)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.tipot)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.local)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Text5)
        Me.Panel1.Controls.Add(Me.Text4)
        Me.Panel1.Controls.Add(Me.Text3)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Location = New System.Drawing.Point(12, 320)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(684, 69)
        Me.Panel1.TabIndex = 40
        Me.Panel1.Visible = False
        '
        'sin_usar
        '
        Me.sin_usar.Location = New System.Drawing.Point(466, 43)
        Me.sin_usar.Name = "sin_usar"
        Me.sin_usar.Size = New System.Drawing.Size(30, 20)
        Me.sin_usar.TabIndex = 11
        Me.sin_usar.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(605, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Validar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dto
        '
        Me.dto.Location = New System.Drawing.Point(605, 18)
        Me.dto.Name = "dto"
        Me.dto.Size = New System.Drawing.Size(32, 20)
        Me.dto.TabIndex = 9
        Me.dto.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(572, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Dto."
        '
        'tipot
        '
        Me.tipot.Location = New System.Drawing.Point(466, 18)
        Me.tipot.Name = "tipot"
        Me.tipot.Size = New System.Drawing.Size(100, 20)
        Me.tipot.TabIndex = 7
        Me.tipot.Text = "Ninguna"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(397, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Tipo Tarjeta"
        '
        'local
        '
        Me.local.Location = New System.Drawing.Point(283, 18)
        Me.local.Name = "local"
        Me.local.Size = New System.Drawing.Size(100, 20)
        Me.local.TabIndex = 5
        Me.local.Text = "Ninguno"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(244, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Local"
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(202, 18)
        Me.Text5.MaxLength = 2
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(21, 20)
        Me.Text5.TabIndex = 3
        Me.Text5.Text = "00"
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(175, 18)
        Me.Text4.MaxLength = 2
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(21, 20)
        Me.Text4.TabIndex = 2
        Me.Text4.Text = "00"
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(111, 18)
        Me.Text3.MaxLength = 8
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(58, 20)
        Me.Text3.TabIndex = 1
        Me.Text3.Text = "00000000"
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Tarjeta Promocional"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(573, 443)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(100, 20)
        Me.Text1.TabIndex = 41
        Me.Text1.Visible = False
        '
        'yo
        '
        Me.yo.Location = New System.Drawing.Point(437, 407)
        Me.yo.Name = "yo"
        Me.yo.Size = New System.Drawing.Size(21, 20)
        Me.yo.TabIndex = 42
        Me.yo.Text = "1"
        Me.yo.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(19, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 23)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Añadir Vehiculo"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(19, 453)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 28)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Guardar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(19, 424)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 23)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Tomar Huella"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(621, 458)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 46
        Me.Button5.Text = "Cerrar"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Nif
        '
        Me.Nif.Location = New System.Drawing.Point(249, 14)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(100, 20)
        Me.Nif.TabIndex = 48
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(219, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "NIF"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Direccion"
        '
        'direccion
        '
        Me.direccion.Location = New System.Drawing.Point(107, 110)
        Me.direccion.MaxLength = 159
        Me.direccion.Name = "direccion"
        Me.direccion.Size = New System.Drawing.Size(567, 20)
        Me.direccion.TabIndex = 49
        '
        'altacliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(708, 493)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.direccion)
        Me.Controls.Add(Me.Nif)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.yo)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.comentarios)
        Me.Controls.Add(Me.saldo)
        Me.Controls.Add(Me.puntos)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ANACIMIENTOALTA)
        Me.Controls.Add(Me.emailalta)
        Me.Controls.Add(Me.faltaalta)
        Me.Controls.Add(Me.telefonoalta)
        Me.Controls.Add(Me.apellidosalta)
        Me.Controls.Add(Me.nombrealta)
        Me.Controls.Add(Me.codalta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "altacliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     Alta Cliente"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ANACIMIENTOALTA As System.Windows.Forms.TextBox
    Friend WithEvents emailalta As System.Windows.Forms.TextBox
    Friend WithEvents faltaalta As System.Windows.Forms.TextBox
    Friend WithEvents telefonoalta As System.Windows.Forms.TextBox
    Friend WithEvents apellidosalta As System.Windows.Forms.TextBox
    Friend WithEvents nombrealta As System.Windows.Forms.TextBox
    Friend WithEvents codalta As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents puntos As System.Windows.Forms.TextBox
    Friend WithEvents saldo As System.Windows.Forms.TextBox
    Friend WithEvents comentarios As System.Windows.Forms.TextBox
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents local As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tipot As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dto As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents sin_usar As System.Windows.Forms.TextBox
    Friend WithEvents yo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Nif As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents direccion As System.Windows.Forms.TextBox
End Class
