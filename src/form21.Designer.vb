<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form21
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
        Me.nempresa = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Nif = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.direccion = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Telefono = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Empresa"
        '
        'nempresa
        '
        Me.nempresa.Location = New System.Drawing.Point(100, 12)
        Me.nempresa.Name = "nempresa"
        Me.nempresa.Size = New System.Drawing.Size(240, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "NIF"
        '
        'Nif
        '
        Me.Nif.Location = New System.Drawing.Point(100, 38)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(240, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Direccion"
        '
        'direccion
        '
        Me.direccion.Location = New System.Drawing.Point(100, 64)
        Me.direccion.Name = "direccion"
        Me.direccion.Size = New System.Drawing.Size(240, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Telefono"
        '
        'Telefono
        '
        Me.Telefono.Location = New System.Drawing.Point(100, 90)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(240, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.Text = "Guardar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(230, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'form21
        '
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nempresa)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Nif)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.direccion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Telefono)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "form21"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos de la Empresa"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nempresa As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Nif As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents direccion As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Telefono As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
