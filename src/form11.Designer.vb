<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form11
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.nivel0 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.nivel1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.nivel2 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.nivel3 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.nivel4 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.nivel5 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.nivel6 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.nivel7 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.nivel8 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.nivel9 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.nivel10 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.nivel11 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.nivel12 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.nivel13 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.nivel14 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.nivel15 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.nivel16 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Clientes"
        '
        'nivel0
        '
        Me.nivel0.Location = New System.Drawing.Point(172, 12)
        Me.nivel0.Name = "nivel0"
        Me.nivel0.Size = New System.Drawing.Size(60, 21)
        Me.nivel0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Alta Clientes"
        '
        'nivel1
        '
        Me.nivel1.Location = New System.Drawing.Point(172, 39)
        Me.nivel1.Name = "nivel1"
        Me.nivel1.Size = New System.Drawing.Size(60, 21)
        Me.nivel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Listado de Clientes"
        '
        'nivel2
        '
        Me.nivel2.Location = New System.Drawing.Point(172, 66)
        Me.nivel2.Name = "nivel2"
        Me.nivel2.Size = New System.Drawing.Size(60, 21)
        Me.nivel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Empleados"
        '
        'nivel3
        '
        Me.nivel3.Location = New System.Drawing.Point(172, 93)
        Me.nivel3.Name = "nivel3"
        Me.nivel3.Size = New System.Drawing.Size(60, 21)
        Me.nivel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Alta de Empleados"
        '
        'nivel4
        '
        Me.nivel4.Location = New System.Drawing.Point(172, 120)
        Me.nivel4.Name = "nivel4"
        Me.nivel4.Size = New System.Drawing.Size(60, 21)
        Me.nivel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Listado de Empleados"
        '
        'nivel5
        '
        Me.nivel5.Location = New System.Drawing.Point(172, 147)
        Me.nivel5.Name = "nivel5"
        Me.nivel5.Size = New System.Drawing.Size(60, 21)
        Me.nivel5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Comprobacion de Huellas"
        '
        'nivel6
        '
        Me.nivel6.Location = New System.Drawing.Point(172, 174)
        Me.nivel6.Name = "nivel6"
        Me.nivel6.Size = New System.Drawing.Size(60, 21)
        Me.nivel6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Comprobacion Clientes"
        '
        'nivel7
        '
        Me.nivel7.Location = New System.Drawing.Point(172, 201)
        Me.nivel7.Name = "nivel7"
        Me.nivel7.Size = New System.Drawing.Size(60, 21)
        Me.nivel7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Comprobacion Empleados"
        '
        'nivel8
        '
        Me.nivel8.Location = New System.Drawing.Point(172, 228)
        Me.nivel8.Name = "nivel8"
        Me.nivel8.Size = New System.Drawing.Size(60, 21)
        Me.nivel8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(262, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Tarjetas de Promocion"
        '
        'nivel9
        '
        Me.nivel9.Location = New System.Drawing.Point(422, 12)
        Me.nivel9.Name = "nivel9"
        Me.nivel9.Size = New System.Drawing.Size(60, 21)
        Me.nivel9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(262, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Articulos"
        '
        'nivel10
        '
        Me.nivel10.Location = New System.Drawing.Point(422, 39)
        Me.nivel10.Name = "nivel10"
        Me.nivel10.Size = New System.Drawing.Size(60, 21)
        Me.nivel10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(262, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Ventas"
        '
        'nivel11
        '
        Me.nivel11.Location = New System.Drawing.Point(422, 66)
        Me.nivel11.Name = "nivel11"
        Me.nivel11.Size = New System.Drawing.Size(60, 21)
        Me.nivel11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(262, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Ventas del Dia"
        '
        'nivel12
        '
        Me.nivel12.Location = New System.Drawing.Point(422, 93)
        Me.nivel12.Name = "nivel12"
        Me.nivel12.Size = New System.Drawing.Size(60, 21)
        Me.nivel12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(262, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Busqueda de Ventas"
        '
        'nivel13
        '
        Me.nivel13.Location = New System.Drawing.Point(422, 120)
        Me.nivel13.Name = "nivel13"
        Me.nivel13.Size = New System.Drawing.Size(60, 21)
        Me.nivel13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(262, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Arqueos"
        '
        'nivel14
        '
        Me.nivel14.Location = New System.Drawing.Point(422, 147)
        Me.nivel14.Name = "nivel14"
        Me.nivel14.Size = New System.Drawing.Size(60, 21)
        Me.nivel14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(262, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Accesos"
        '
        'nivel15
        '
        Me.nivel15.Location = New System.Drawing.Point(422, 174)
        Me.nivel15.Name = "nivel15"
        Me.nivel15.Size = New System.Drawing.Size(60, 21)
        Me.nivel15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(262, 204)
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Opciones"
        '
        'nivel16
        '
        Me.nivel16.Location = New System.Drawing.Point(422, 201)
        Me.nivel16.Name = "nivel16"
        Me.nivel16.Size = New System.Drawing.Size(60, 21)
        Me.nivel16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(262, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.Text = "Guardar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(382, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'form11
        '
        Me.ClientSize = New System.Drawing.Size(510, 295)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nivel0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nivel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.nivel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.nivel3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.nivel4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nivel5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.nivel6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.nivel7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.nivel8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.nivel9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.nivel10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.nivel11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.nivel12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.nivel13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.nivel14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.nivel15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.nivel16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acceso a Menus"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nivel0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nivel1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nivel2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nivel3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nivel4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nivel5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nivel6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nivel7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents nivel8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents nivel9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents nivel10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nivel11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nivel12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents nivel13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents nivel14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nivel15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents nivel16 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
