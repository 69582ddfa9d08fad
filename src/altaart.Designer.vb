<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class altaart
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
        Me.DataGrid1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.codart = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.nombre = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.precio = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.puntos_otorga = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.puntos_resta = New System.Windows.Forms.TextBox
        Me.option1 = New System.Windows.Forms.RadioButton
        Me.option2 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.Location = New System.Drawing.Point(12, 12)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(775, 300)
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.AllowUserToAddRows = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 330)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Codigo"
        '
        'codart
        '
        Me.codart.Location = New System.Drawing.Point(130, 327)
        Me.codart.Name = "codart"
        Me.codart.Size = New System.Drawing.Size(60, 20)
        Me.codart.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 356)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Nombre"
        '
        'nombre
        '
        Me.nombre.Location = New System.Drawing.Point(130, 353)
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(200, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 382)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Precio"
        '
        'precio
        '
        Me.precio.Location = New System.Drawing.Point(130, 379)
        Me.precio.Name = "precio"
        Me.precio.Size = New System.Drawing.Size(80, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Puntos que otorga"
        '
        'puntos_otorga
        '
        Me.puntos_otorga.Location = New System.Drawing.Point(130, 405)
        Me.puntos_otorga.Name = "puntos_otorga"
        Me.puntos_otorga.Size = New System.Drawing.Size(80, 20)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 434)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Puntos que resta"
        '
        'puntos_resta
        '
        Me.puntos_resta.Location = New System.Drawing.Point(130, 431)
        Me.puntos_resta.Name = "puntos_resta"
        Me.puntos_resta.Size = New System.Drawing.Size(80, 20)
        '
        'option1
        '
        Me.option1.Location = New System.Drawing.Point(360, 353)
        Me.option1.Name = "option1"
        Me.option1.AutoSize = True
        Me.option1.Text = "Metalico"
        '
        'option2
        '
        Me.option2.Location = New System.Drawing.Point(360, 379)
        Me.option2.Name = "option2"
        Me.option2.AutoSize = True
        Me.option2.Text = "Puntos"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(550, 465)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.Text = "Crear Articulo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(677, 465)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'altaart
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.codart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.precio)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.puntos_otorga)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.puntos_resta)
        Me.Controls.Add(Me.option1)
        Me.Controls.Add(Me.option2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "altaart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Articulos"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents codart As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nombre As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents precio As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents puntos_otorga As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents puntos_resta As System.Windows.Forms.TextBox
    Friend WithEvents option1 As System.Windows.Forms.RadioButton
    Friend WithEvents option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
