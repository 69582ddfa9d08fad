<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formap))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Textcompro = New System.Windows.Forms.TextBox()
        Me.Textcompro2 = New System.Windows.Forms.TextBox()
        Me.nivel = New System.Windows.Forms.TextBox()
        Me.Label3x = New System.Windows.Forms.Label()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.PB = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.bien = New System.Windows.Forms.PictureBox()
        Me.erro = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.bien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.erro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(52, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Codigo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(49, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Usuario"
        '
        'Textcompro
        '
        Me.Textcompro.Location = New System.Drawing.Point(30, 41)
        Me.Textcompro.Name = "Textcompro"
        Me.Textcompro.Size = New System.Drawing.Size(100, 20)
        Me.Textcompro.TabIndex = 2
        '
        'Textcompro2
        '
        Me.Textcompro2.Location = New System.Drawing.Point(30, 95)
        Me.Textcompro2.Name = "Textcompro2"
        Me.Textcompro2.Size = New System.Drawing.Size(100, 20)
        Me.Textcompro2.TabIndex = 3
        '
        'nivel
        '
        Me.nivel.Location = New System.Drawing.Point(155, 95)
        Me.nivel.Name = "nivel"
        Me.nivel.Size = New System.Drawing.Size(49, 20)
        Me.nivel.TabIndex = 4
        '
        'Label3x
        '
        Me.Label3x.AutoSize = True
        Me.Label3x.BackColor = System.Drawing.Color.Transparent
        Me.Label3x.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3x.ForeColor = System.Drawing.Color.White
        Me.Label3x.Location = New System.Drawing.Point(163, 70)
        Me.Label3x.Name = "Label3x"
        Me.Label3x.Size = New System.Drawing.Size(36, 13)
        Me.Label3x.TabIndex = 5
        Me.Label3x.Text = "Nivel"
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.BackColor = System.Drawing.Color.Transparent
        Me.Check1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.Color.White
        Me.Check1.Location = New System.Drawing.Point(12, 190)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(227, 17)
        Me.Check1.TabIndex = 6
        Me.Check1.Text = "Solicitar la Huella Automaticamente"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(12, 223)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(268, 10)
        Me.PB.TabIndex = 26
        Me.PB.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 15
        '
        'bien
        '
        Me.bien.BackColor = System.Drawing.Color.Transparent
        Me.bien.Image = CType(resources.GetObject("bien.Image"), System.Drawing.Image)
        Me.bien.Location = New System.Drawing.Point(211, 34)
        Me.bien.Name = "bien"
        Me.bien.Size = New System.Drawing.Size(30, 27)
        Me.bien.TabIndex = 27
        Me.bien.TabStop = False
        Me.bien.Visible = False
        '
        'erro
        '
        Me.erro.BackColor = System.Drawing.Color.Transparent
        Me.erro.Image = CType(resources.GetObject("erro.Image"), System.Drawing.Image)
        Me.erro.Location = New System.Drawing.Point(211, 32)
        Me.erro.Name = "erro"
        Me.erro.Size = New System.Drawing.Size(34, 29)
        Me.erro.TabIndex = 28
        Me.erro.TabStop = False
        Me.erro.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(75, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Esperando Autentificacion"
        Me.Label3.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(30, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 31)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Identificacion por Huella"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(183, 131)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 31)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "Salir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'formap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(292, 246)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.erro)
        Me.Controls.Add(Me.bien)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Label3x)
        Me.Controls.Add(Me.nivel)
        Me.Controls.Add(Me.Textcompro2)
        Me.Controls.Add(Me.Textcompro)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     Identificacion JALRENOR"
        CType(Me.bien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.erro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Textcompro As System.Windows.Forms.TextBox
    Friend WithEvents Textcompro2 As System.Windows.Forms.TextBox
    Friend WithEvents nivel As System.Windows.Forms.TextBox
    Friend WithEvents Label3x As System.Windows.Forms.Label
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents PB As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents bien As System.Windows.Forms.PictureBox
    Friend WithEvents erro As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
