<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Me.DataGrid1 = New System.Windows.Forms.DataGridView
        Me.Label2 = New System.Windows.Forms.Label
        Me.nombre = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.descuento = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.numero = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.DataGrid2 = New System.Windows.Forms.DataGridView
        Me.Label6 = New System.Windows.Forms.Label
        Me.nombrel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.numerol = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.DataGrid3 = New System.Windows.Forms.DataGridView
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Tipos de Tarjeta"
        '
        'DataGrid1
        '
        Me.DataGrid1.Location = New System.Drawing.Point(12, 30)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(460, 200)
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.AllowUserToAddRows = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Nombre"
        '
        'nombre
        '
        Me.nombre.Location = New System.Drawing.Point(70, 237)
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(120, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(200, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Descuento"
        '
        'descuento
        '
        Me.descuento.Location = New System.Drawing.Point(265, 237)
        Me.descuento.Name = "descuento"
        Me.descuento.Size = New System.Drawing.Size(50, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(325, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Numero"
        '
        'numero
        '
        Me.numero.Location = New System.Drawing.Point(380, 237)
        Me.numero.Name = "numero"
        Me.numero.Size = New System.Drawing.Size(40, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 265)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.Text = "Crear Tipo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(480, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Asociacion Local"
        '
        'DataGrid2
        '
        Me.DataGrid2.Location = New System.Drawing.Point(480, 30)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.Size = New System.Drawing.Size(455, 200)
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.AllowUserToAddRows = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(480, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Nombre"
        '
        'nombrel
        '
        Me.nombrel.Location = New System.Drawing.Point(540, 237)
        Me.nombrel.Name = "nombrel"
        Me.nombrel.Size = New System.Drawing.Size(120, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(670, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Numero"
        '
        'numerol
        '
        Me.numerol.Location = New System.Drawing.Point(725, 237)
        Me.numerol.Name = "numerol"
        Me.numerol.Size = New System.Drawing.Size(40, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(480, 265)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.Text = "Crear Asociacion"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 300)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Tarjetas Utilizadas"
        '
        'DataGrid3
        '
        Me.DataGrid3.Location = New System.Drawing.Point(12, 320)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.Size = New System.Drawing.Size(925, 240)
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.AllowUserToAddRows = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(825, 570)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 23)
        Me.Button3.Text = "Cerrar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form17
        '
        Me.ClientSize = New System.Drawing.Size(950, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.descuento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numero)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nombrel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numerol)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DataGrid3)
        Me.Controls.Add(Me.Button3)
        Me.Name = "Form17"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarjetas de Promocion"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nombre As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents descuento As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numero As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nombrel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numerol As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGrid3 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
