<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form4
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form4))
    Me.puntos = New System.Windows.Forms.TextBox
    Me.importe = New System.Windows.Forms.TextBox
    Me.nvendidos = New System.Windows.Forms.TextBox
    Me.nom = New System.Windows.Forms.TextBox
    Me.cod = New System.Windows.Forms.TextBox
    Me.nart = New System.Windows.Forms.TextBox
    Me.DataGrid1 = New System.Windows.Forms.DataGridView
    Me.MC2 = New System.Windows.Forms.MonthCalendar
    Me.MC1 = New System.Windows.Forms.MonthCalendar
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.fecha2 = New System.Windows.Forms.TextBox
    Me.Label3 = New System.Windows.Forms.Label
    Me.fecha1 = New System.Windows.Forms.TextBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.Button3 = New System.Windows.Forms.Button
    CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'puntos
    '
    Me.puntos.Location = New System.Drawing.Point(544, 177)
    Me.puntos.Name = "puntos"
    Me.puntos.Size = New System.Drawing.Size(100, 20)
    Me.puntos.TabIndex = 110
    Me.puntos.Visible = False
    '
    'importe
    '
    Me.importe.Location = New System.Drawing.Point(544, 151)
    Me.importe.Name = "importe"
    Me.importe.Size = New System.Drawing.Size(100, 20)
    Me.importe.TabIndex = 109
    Me.importe.Visible = False
    '
    'nvendidos
    '
    Me.nvendidos.Location = New System.Drawing.Point(544, 125)
    Me.nvendidos.Name = "nvendidos"
    Me.nvendidos.Size = New System.Drawing.Size(100, 20)
    Me.nvendidos.TabIndex = 108
    Me.nvendidos.Visible = False
    '
    'nom
    '
    Me.nom.Location = New System.Drawing.Point(544, 99)
    Me.nom.Name = "nom"
    Me.nom.Size = New System.Drawing.Size(100, 20)
    Me.nom.TabIndex = 107
    Me.nom.Visible = False
    '
    'cod
    '
    Me.cod.Location = New System.Drawing.Point(544, 73)
    Me.cod.Name = "cod"
    Me.cod.Size = New System.Drawing.Size(100, 20)
    Me.cod.TabIndex = 106
    Me.cod.Visible = False
    '
    'nart
    '
    Me.nart.Location = New System.Drawing.Point(544, 44)
    Me.nart.Name = "nart"
    Me.nart.Size = New System.Drawing.Size(100, 20)
    Me.nart.TabIndex = 105
    Me.nart.Visible = False
    '
    'DataGrid1
    '
    Me.DataGrid1.AllowUserToAddRows = False
    Me.DataGrid1.AllowUserToDeleteRows = False
    Me.DataGrid1.AllowUserToOrderColumns = True
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Yellow
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
    Me.DataGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGrid1.DefaultCellStyle = DataGridViewCellStyle3
    Me.DataGrid1.Location = New System.Drawing.Point(10, 240)
    Me.DataGrid1.Name = "DataGrid1"
    Me.DataGrid1.ReadOnly = True
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
    Me.DataGrid1.RowsDefaultCellStyle = DataGridViewCellStyle5
    Me.DataGrid1.Size = New System.Drawing.Size(712, 304)
    Me.DataGrid1.TabIndex = 104
    '
    'MC2
    '
    Me.MC2.Location = New System.Drawing.Point(184, 73)
    Me.MC2.Name = "MC2"
    Me.MC2.TabIndex = 100
    Me.MC2.Visible = False
    '
    'MC1
    '
    Me.MC1.Location = New System.Drawing.Point(11, 73)
    Me.MC1.Name = "MC1"
    Me.MC1.TabIndex = 95
    Me.MC1.Visible = False
    '
    'Button2
    '
    Me.Button2.Enabled = False
    Me.Button2.Location = New System.Drawing.Point(390, 203)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(113, 25)
    Me.Button2.TabIndex = 103
    Me.Button2.Text = "Exportar a Excel"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(403, 39)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(83, 24)
    Me.Button1.TabIndex = 101
    Me.Button1.Text = "Buscar"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'fecha2
    '
    Me.fecha2.Location = New System.Drawing.Point(210, 39)
    Me.fecha2.Name = "fecha2"
    Me.fecha2.Size = New System.Drawing.Size(93, 20)
    Me.fecha2.TabIndex = 99
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(224, 17)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(52, 13)
    Me.Label3.TabIndex = 98
    Me.Label3.Text = "Hasta dia"
    '
    'fecha1
    '
    Me.fecha1.Location = New System.Drawing.Point(38, 39)
    Me.fecha1.Name = "fecha1"
    Me.fecha1.Size = New System.Drawing.Size(93, 20)
    Me.fecha1.TabIndex = 97
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(35, 17)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(55, 13)
    Me.Label2.TabIndex = 96
    Me.Label2.Text = "Desde dia"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(467, 6)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(256, 256)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 102
    Me.PictureBox1.TabStop = False
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(539, 39)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(75, 24)
    Me.Button3.TabIndex = 111
    Me.Button3.Text = "Cerrar"
    Me.Button3.UseVisualStyleBackColor = True
    '
    'form4
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightSteelBlue
    Me.ClientSize = New System.Drawing.Size(738, 556)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.puntos)
    Me.Controls.Add(Me.importe)
    Me.Controls.Add(Me.nvendidos)
    Me.Controls.Add(Me.nom)
    Me.Controls.Add(Me.cod)
    Me.Controls.Add(Me.nart)
    Me.Controls.Add(Me.DataGrid1)
    Me.Controls.Add(Me.MC2)
    Me.Controls.Add(Me.MC1)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.fecha2)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.fecha1)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.PictureBox1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Name = "form4"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "     Busqueda de Ventas entre fechas"
    CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents puntos As System.Windows.Forms.TextBox
  Friend WithEvents importe As System.Windows.Forms.TextBox
  Friend WithEvents nvendidos As System.Windows.Forms.TextBox
  Friend WithEvents nom As System.Windows.Forms.TextBox
  Friend WithEvents cod As System.Windows.Forms.TextBox
  Friend WithEvents nart As System.Windows.Forms.TextBox
  Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
  Friend WithEvents MC2 As System.Windows.Forms.MonthCalendar
  Friend WithEvents MC1 As System.Windows.Forms.MonthCalendar
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents fecha2 As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents fecha1 As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
