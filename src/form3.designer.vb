Partial Class form3
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form3))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.frame3 = New System.Windows.Forms.Panel()
        Me.telcli2 = New System.Windows.Forms.Label()
        Me.emailcli2 = New System.Windows.Forms.Label()
        Me.isButton5 = New System.Windows.Forms.Button()
        Me.aser = New System.Windows.Forms.Button()
        Me.finser = New System.Windows.Forms.Button()
        Me.guarser = New System.Windows.Forms.Button()
        Me.regnserv = New System.Windows.Forms.Button()
        Me.isButton17 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11a = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Combo6 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cp2 = New System.Windows.Forms.Label()
        Me.po2 = New System.Windows.Forms.Label()
        Me.precio2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.option8 = New System.Windows.Forms.RadioButton()
        Me.option6 = New System.Windows.Forms.RadioButton()
        Me.option7 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.puntos2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ncli2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.codcli2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.isButton11 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.nemp2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.codemp2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.isButton10 = New System.Windows.Forms.Button()
        Me.isButton9 = New System.Windows.Forms.Button()
        Me.Label3a = New System.Windows.Forms.Label()
        Me.codart2 = New System.Windows.Forms.TextBox()
        Me.nuserv = New System.Windows.Forms.TextBox()
        Me.nservicio = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.frame4 = New System.Windows.Forms.Panel()
        Me.isButton14 = New System.Windows.Forms.Button()
        Me.num_tarjeta = New System.Windows.Forms.TextBox()
        Me.sin_us = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tipot = New System.Windows.Forms.TextBox()
        Me.locali = New System.Windows.Forms.TextBox()
        Me.Numeroini = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nsesion = New System.Windows.Forms.Label()
        Me.nticket = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.nomven = New System.Windows.Forms.Label()
        Me.nomcli = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.puntosobrantes = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.numart2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.costepuntos = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.costeprecio = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.numart = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.codart = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.nomart = New System.Windows.Forms.Label()
        Me.nomveh = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.dtoventa = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.costepreciot = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.puntosregalo = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.costepuntost = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.isButton4 = New System.Windows.Forms.Button()
        Me.isButton13 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.nemp = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.codemp = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.isButton1 = New System.Windows.Forms.Button()
        Me.isButton3 = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.nifcli = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.telcli = New System.Windows.Forms.Label()
        Me.emailcli = New System.Windows.Forms.Label()
        Me.isButton2 = New System.Windows.Forms.Button()
        Me.puntos = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ncli = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.codcli = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.isButton7 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.option2 = New System.Windows.Forms.RadioButton()
        Me.option5 = New System.Windows.Forms.RadioButton()
        Me.option1 = New System.Windows.Forms.RadioButton()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.cp = New System.Windows.Forms.Label()
        Me.po = New System.Windows.Forms.Label()
        Me.precio = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.isButton12 = New System.Windows.Forms.Button()
        Me.dtotarjeta = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.localtarjeta = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.tipotarjeta = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.tarjetaventa = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.option4 = New System.Windows.Forms.RadioButton()
        Me.option3 = New System.Windows.Forms.RadioButton()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.telefono = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.direccion = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.nif = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.nempresa = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.comentarios = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.comen = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.vmetalico = New System.Windows.Forms.TextBox()
        Me.vtarjeta = New System.Windows.Forms.TextBox()
        Me.vpuntos = New System.Windows.Forms.TextBox()
        Me.pregalados = New System.Windows.Forms.TextBox()
        Me.prestados = New System.Windows.Forms.TextBox()
        Me.tarjetas = New System.Windows.Forms.TextBox()
        Me.nventas = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.totalefectivo = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.nifcli2 = New System.Windows.Forms.Label()
        Me.direccli = New System.Windows.Forms.Label()
        Me.direccli2 = New System.Windows.Forms.Label()
        Me.frame3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.frame4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.comentarios.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frame3
        '
        Me.frame3.BackColor = System.Drawing.Color.AliceBlue
        Me.frame3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frame3.Controls.Add(Me.telcli2)
        Me.frame3.Controls.Add(Me.emailcli2)
        Me.frame3.Controls.Add(Me.isButton5)
        Me.frame3.Controls.Add(Me.aser)
        Me.frame3.Controls.Add(Me.finser)
        Me.frame3.Controls.Add(Me.guarser)
        Me.frame3.Controls.Add(Me.regnserv)
        Me.frame3.Controls.Add(Me.isButton17)
        Me.frame3.Controls.Add(Me.Label66)
        Me.frame3.Controls.Add(Me.Label69)
        Me.frame3.Controls.Add(Me.Label64)
        Me.frame3.Controls.Add(Me.Label70)
        Me.frame3.Controls.Add(Me.Label63)
        Me.frame3.Controls.Add(Me.Label16)
        Me.frame3.Controls.Add(Me.Label13)
        Me.frame3.Controls.Add(Me.Label11a)
        Me.frame3.Controls.Add(Me.Label10)
        Me.frame3.Controls.Add(Me.Label9)
        Me.frame3.Controls.Add(Me.Panel6)
        Me.frame3.Controls.Add(Me.Panel4)
        Me.frame3.Controls.Add(Me.Panel2)
        Me.frame3.Controls.Add(Me.Panel12)
        Me.frame3.Controls.Add(Me.Panel10)
        Me.frame3.Controls.Add(Me.Panel9)
        Me.frame3.Controls.Add(Me.Panel7)
        Me.frame3.Controls.Add(Me.Panel5)
        Me.frame3.Controls.Add(Me.Panel3)
        Me.frame3.Controls.Add(Me.Panel1)
        Me.frame3.Controls.Add(Me.codart2)
        Me.frame3.Controls.Add(Me.nuserv)
        Me.frame3.Controls.Add(Me.nservicio)
        Me.frame3.Controls.Add(Me.Label2)
        Me.frame3.Controls.Add(Me.Label1)
        Me.frame3.Location = New System.Drawing.Point(124, 68)
        Me.frame3.Name = "frame3"
        Me.frame3.Size = New System.Drawing.Size(891, 435)
        Me.frame3.TabIndex = 0
        Me.frame3.Visible = False
        '
        'telcli2
        '
        Me.telcli2.AutoSize = True
        Me.telcli2.Location = New System.Drawing.Point(401, 32)
        Me.telcli2.Name = "telcli2"
        Me.telcli2.Size = New System.Drawing.Size(13, 13)
        Me.telcli2.TabIndex = 32
        Me.telcli2.Text = "--"
        Me.telcli2.Visible = False
        '
        'emailcli2
        '
        Me.emailcli2.AutoSize = True
        Me.emailcli2.Location = New System.Drawing.Point(354, 32)
        Me.emailcli2.Name = "emailcli2"
        Me.emailcli2.Size = New System.Drawing.Size(13, 13)
        Me.emailcli2.TabIndex = 31
        Me.emailcli2.Text = "--"
        Me.emailcli2.Visible = False
        '
        'isButton5
        '
        Me.isButton5.Location = New System.Drawing.Point(624, 371)
        Me.isButton5.Name = "isButton5"
        Me.isButton5.Size = New System.Drawing.Size(241, 26)
        Me.isButton5.TabIndex = 30
        Me.isButton5.Text = "Cancelar"
        Me.isButton5.UseVisualStyleBackColor = True
        '
        'aser
        '
        Me.aser.Location = New System.Drawing.Point(624, 339)
        Me.aser.Name = "aser"
        Me.aser.Size = New System.Drawing.Size(241, 26)
        Me.aser.TabIndex = 29
        Me.aser.Text = "Anular Servicio"
        Me.aser.UseVisualStyleBackColor = True
        '
        'finser
        '
        Me.finser.Location = New System.Drawing.Point(624, 307)
        Me.finser.Name = "finser"
        Me.finser.Size = New System.Drawing.Size(241, 26)
        Me.finser.TabIndex = 28
        Me.finser.Text = "Finalizar y Cobrar Servicio"
        Me.finser.UseVisualStyleBackColor = True
        '
        'guarser
        '
        Me.guarser.Location = New System.Drawing.Point(624, 275)
        Me.guarser.Name = "guarser"
        Me.guarser.Size = New System.Drawing.Size(241, 26)
        Me.guarser.TabIndex = 27
        Me.guarser.Text = "Guardar Cambios"
        Me.guarser.UseVisualStyleBackColor = True
        '
        'regnserv
        '
        Me.regnserv.Location = New System.Drawing.Point(624, 243)
        Me.regnserv.Name = "regnserv"
        Me.regnserv.Size = New System.Drawing.Size(241, 26)
        Me.regnserv.TabIndex = 26
        Me.regnserv.Text = "Guardar Nuevo Servicio"
        Me.regnserv.UseVisualStyleBackColor = True
        '
        'isButton17
        '
        Me.isButton17.Location = New System.Drawing.Point(624, 211)
        Me.isButton17.Name = "isButton17"
        Me.isButton17.Size = New System.Drawing.Size(241, 26)
        Me.isButton17.TabIndex = 25
        Me.isButton17.Text = "Imprimir Hoja de Servicio"
        Me.isButton17.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(647, 185)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 13)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "--"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(647, 149)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(13, 13)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "--"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(645, 108)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(13, 13)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "--"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(645, 70)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(13, 13)
        Me.Label70.TabIndex = 21
        Me.Label70.Text = "--"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(645, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "--"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(647, 172)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Coste de Puntos:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(647, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Puntos Regalo:"
        '
        'Label11a
        '
        Me.Label11a.AutoSize = True
        Me.Label11a.Location = New System.Drawing.Point(645, 95)
        Me.Label11a.Name = "Label11a"
        Me.Label11a.Size = New System.Drawing.Size(54, 13)
        Me.Label11a.TabIndex = 17
        Me.Label11a.Text = "Importe €:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(645, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Retraso:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(645, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Hora:"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Text11)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Location = New System.Drawing.Point(311, 349)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(297, 50)
        Me.Panel6.TabIndex = 14
        '
        'Text11
        '
        Me.Text11.Location = New System.Drawing.Point(7, 17)
        Me.Text11.Multiline = True
        Me.Text11.Name = "Text11"
        Me.Text11.Size = New System.Drawing.Size(274, 23)
        Me.Text11.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(203, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Paso 10: Empleado que realiza el servicio"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Text1)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(311, 295)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(297, 50)
        Me.Panel4.TabIndex = 13
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(7, 17)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(274, 23)
        Me.Text1.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Paso 9: Telefono"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Text10)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(311, 223)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(297, 67)
        Me.Panel2.TabIndex = 12
        '
        'Text10
        '
        Me.Text10.Location = New System.Drawing.Point(7, 17)
        Me.Text10.Multiline = True
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(274, 42)
        Me.Text10.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Paso 8: Observaciones"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Text9)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Location = New System.Drawing.Point(311, 124)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(297, 93)
        Me.Panel12.TabIndex = 11
        '
        'Text9
        '
        Me.Text9.Location = New System.Drawing.Point(7, 17)
        Me.Text9.Multiline = True
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(274, 64)
        Me.Text9.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(3, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(147, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Paso 7: Direccion de Servicio"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Combo6)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Location = New System.Drawing.Point(311, 56)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(297, 62)
        Me.Panel10.TabIndex = 10
        '
        'Combo6
        '
        Me.Combo6.FormattingEnabled = True
        Me.Combo6.Location = New System.Drawing.Point(13, 26)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.Size = New System.Drawing.Size(256, 21)
        Me.Combo6.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(152, 13)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Paso 6: Seleccion de Vehiculo"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Combo5)
        Me.Panel9.Controls.Add(Me.Label41)
        Me.Panel9.Location = New System.Drawing.Point(8, 390)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(297, 33)
        Me.Panel9.TabIndex = 9
        '
        'Combo5
        '
        Me.Combo5.FormattingEnabled = True
        Me.Combo5.Location = New System.Drawing.Point(209, 3)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.Size = New System.Drawing.Size(68, 21)
        Me.Combo5.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(3, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(146, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Paso 5: Numero de Unidades"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.cp2)
        Me.Panel7.Controls.Add(Me.po2)
        Me.Panel7.Controls.Add(Me.precio2)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Combo4)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Location = New System.Drawing.Point(8, 322)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(297, 62)
        Me.Panel7.TabIndex = 8
        '
        'cp2
        '
        Me.cp2.AutoSize = True
        Me.cp2.Location = New System.Drawing.Point(229, 39)
        Me.cp2.Name = "cp2"
        Me.cp2.Size = New System.Drawing.Size(13, 13)
        Me.cp2.TabIndex = 7
        Me.cp2.Text = "--"
        '
        'po2
        '
        Me.po2.AutoSize = True
        Me.po2.Location = New System.Drawing.Point(229, 26)
        Me.po2.Name = "po2"
        Me.po2.Size = New System.Drawing.Size(13, 13)
        Me.po2.TabIndex = 6
        Me.po2.Text = "--"
        '
        'precio2
        '
        Me.precio2.AutoSize = True
        Me.precio2.Location = New System.Drawing.Point(229, 9)
        Me.precio2.Name = "precio2"
        Me.precio2.Size = New System.Drawing.Size(13, 13)
        Me.precio2.TabIndex = 5
        Me.precio2.Text = "--"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(264, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "C.P."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(264, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "P.O."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(264, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "€"
        '
        'Combo4
        '
        Me.Combo4.FormattingEnabled = True
        Me.Combo4.Location = New System.Drawing.Point(13, 26)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.Size = New System.Drawing.Size(188, 21)
        Me.Combo4.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Paso 4: Seleccion entre Articulos"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.option8)
        Me.Panel5.Controls.Add(Me.option6)
        Me.Panel5.Controls.Add(Me.option7)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Location = New System.Drawing.Point(8, 254)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(297, 62)
        Me.Panel5.TabIndex = 7
        '
        'option8
        '
        Me.option8.AutoSize = True
        Me.option8.Location = New System.Drawing.Point(209, 27)
        Me.option8.Name = "option8"
        Me.option8.Size = New System.Drawing.Size(58, 17)
        Me.option8.TabIndex = 3
        Me.option8.Text = "Puntos"
        Me.option8.UseVisualStyleBackColor = True
        '
        'option6
        '
        Me.option6.AutoSize = True
        Me.option6.Enabled = False
        Me.option6.Location = New System.Drawing.Point(93, 27)
        Me.option6.Name = "option6"
        Me.option6.Size = New System.Drawing.Size(94, 17)
        Me.option6.TabIndex = 2
        Me.option6.Text = "Tarjeta Credito"
        Me.option6.UseVisualStyleBackColor = True
        '
        'option7
        '
        Me.option7.AutoSize = True
        Me.option7.Location = New System.Drawing.Point(6, 27)
        Me.option7.Name = "option7"
        Me.option7.Size = New System.Drawing.Size(65, 17)
        Me.option7.TabIndex = 1
        Me.option7.Text = "Metalico"
        Me.option7.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(3, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(118, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Paso 3: Forma de Pago"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.puntos2)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.ncli2)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.codcli2)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.isButton11)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Location = New System.Drawing.Point(8, 155)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(297, 93)
        Me.Panel3.TabIndex = 6
        '
        'puntos2
        '
        Me.puntos2.AutoSize = True
        Me.puntos2.Location = New System.Drawing.Point(61, 38)
        Me.puntos2.Name = "puntos2"
        Me.puntos2.Size = New System.Drawing.Size(13, 13)
        Me.puntos2.TabIndex = 8
        Me.puntos2.Text = "--"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Puntos:"
        '
        'ncli2
        '
        Me.ncli2.AutoSize = True
        Me.ncli2.Location = New System.Drawing.Point(148, 67)
        Me.ncli2.Name = "ncli2"
        Me.ncli2.Size = New System.Drawing.Size(13, 13)
        Me.ncli2.TabIndex = 6
        Me.ncli2.Text = "--"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(99, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Cliente:"
        '
        'codcli2
        '
        Me.codcli2.AutoSize = True
        Me.codcli2.Location = New System.Drawing.Point(61, 67)
        Me.codcli2.Name = "codcli2"
        Me.codcli2.Size = New System.Drawing.Size(13, 13)
        Me.codcli2.TabIndex = 4
        Me.codcli2.Text = "--"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Codigo:"
        '
        'isButton11
        '
        Me.isButton11.Location = New System.Drawing.Point(102, 16)
        Me.isButton11.Name = "isButton11"
        Me.isButton11.Size = New System.Drawing.Size(165, 35)
        Me.isButton11.TabIndex = 1
        Me.isButton11.Text = "Codigo del Cliente"
        Me.isButton11.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(159, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Paso 2: Identificacion de Cliente"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.nemp2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.codemp2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.isButton10)
        Me.Panel1.Controls.Add(Me.isButton9)
        Me.Panel1.Controls.Add(Me.Label3a)
        Me.Panel1.Location = New System.Drawing.Point(8, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(297, 93)
        Me.Panel1.TabIndex = 5
        '
        'nemp2
        '
        Me.nemp2.AutoSize = True
        Me.nemp2.Location = New System.Drawing.Point(162, 67)
        Me.nemp2.Name = "nemp2"
        Me.nemp2.Size = New System.Drawing.Size(13, 13)
        Me.nemp2.TabIndex = 6
        Me.nemp2.Text = "--"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(99, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Empleado:"
        '
        'codemp2
        '
        Me.codemp2.AutoSize = True
        Me.codemp2.Location = New System.Drawing.Point(61, 67)
        Me.codemp2.Name = "codemp2"
        Me.codemp2.Size = New System.Drawing.Size(13, 13)
        Me.codemp2.TabIndex = 4
        Me.codemp2.Text = "--"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Codigo:"
        '
        'isButton10
        '
        Me.isButton10.Location = New System.Drawing.Point(102, 16)
        Me.isButton10.Name = "isButton10"
        Me.isButton10.Size = New System.Drawing.Size(165, 35)
        Me.isButton10.TabIndex = 2
        Me.isButton10.Text = "Huella Dactilar Empleado"
        Me.isButton10.UseVisualStyleBackColor = True
        '
        'isButton9
        '
        Me.isButton9.Location = New System.Drawing.Point(6, 16)
        Me.isButton9.Name = "isButton9"
        Me.isButton9.Size = New System.Drawing.Size(75, 35)
        Me.isButton9.TabIndex = 1
        Me.isButton9.Text = "Codigo"
        Me.isButton9.UseVisualStyleBackColor = True
        '
        'Label3a
        '
        Me.Label3a.AutoSize = True
        Me.Label3a.Location = New System.Drawing.Point(3, 0)
        Me.Label3a.Name = "Label3a"
        Me.Label3a.Size = New System.Drawing.Size(174, 13)
        Me.Label3a.TabIndex = 0
        Me.Label3a.Text = "Paso 1: Identificacion de Empleado"
        '
        'codart2
        '
        Me.codart2.Location = New System.Drawing.Point(241, 25)
        Me.codart2.Name = "codart2"
        Me.codart2.Size = New System.Drawing.Size(35, 20)
        Me.codart2.TabIndex = 4
        Me.codart2.Visible = False
        '
        'nuserv
        '
        Me.nuserv.Location = New System.Drawing.Point(146, 16)
        Me.nuserv.Name = "nuserv"
        Me.nuserv.Size = New System.Drawing.Size(39, 20)
        Me.nuserv.TabIndex = 3
        Me.nuserv.Visible = False
        '
        'nservicio
        '
        Me.nservicio.AutoSize = True
        Me.nservicio.Location = New System.Drawing.Point(72, 25)
        Me.nservicio.Name = "nservicio"
        Me.nservicio.Size = New System.Drawing.Size(13, 13)
        Me.nservicio.TabIndex = 2
        Me.nservicio.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Servicio Nº:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Servicios"
        '
        'frame4
        '
        Me.frame4.BackColor = System.Drawing.Color.AliceBlue
        Me.frame4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frame4.Controls.Add(Me.isButton14)
        Me.frame4.Controls.Add(Me.num_tarjeta)
        Me.frame4.Controls.Add(Me.sin_us)
        Me.frame4.Controls.Add(Me.Label20)
        Me.frame4.Controls.Add(Me.tipot)
        Me.frame4.Controls.Add(Me.locali)
        Me.frame4.Controls.Add(Me.Numeroini)
        Me.frame4.Controls.Add(Me.Label19)
        Me.frame4.Controls.Add(Me.Label18)
        Me.frame4.Location = New System.Drawing.Point(280, 291)
        Me.frame4.Name = "frame4"
        Me.frame4.Size = New System.Drawing.Size(337, 175)
        Me.frame4.TabIndex = 1
        Me.frame4.Visible = False
        '
        'isButton14
        '
        Me.isButton14.Location = New System.Drawing.Point(118, 108)
        Me.isButton14.Name = "isButton14"
        Me.isButton14.Size = New System.Drawing.Size(98, 36)
        Me.isButton14.TabIndex = 9
        Me.isButton14.Text = "Aceptar"
        Me.isButton14.UseVisualStyleBackColor = True
        '
        'num_tarjeta
        '
        Me.num_tarjeta.Location = New System.Drawing.Point(228, 157)
        Me.num_tarjeta.Name = "num_tarjeta"
        Me.num_tarjeta.Size = New System.Drawing.Size(100, 20)
        Me.num_tarjeta.TabIndex = 8
        Me.num_tarjeta.Visible = False
        '
        'sin_us
        '
        Me.sin_us.Location = New System.Drawing.Point(63, 157)
        Me.sin_us.Name = "sin_us"
        Me.sin_us.Size = New System.Drawing.Size(100, 20)
        Me.sin_us.TabIndex = 7
        Me.sin_us.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Location = New System.Drawing.Point(23, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Ejemplo: 562414626 - 50 - 12"
        '
        'tipot
        '
        Me.tipot.Location = New System.Drawing.Point(222, 37)
        Me.tipot.MaxLength = 2
        Me.tipot.Name = "tipot"
        Me.tipot.Size = New System.Drawing.Size(24, 20)
        Me.tipot.TabIndex = 5
        '
        'locali
        '
        Me.locali.Location = New System.Drawing.Point(192, 37)
        Me.locali.MaxLength = 2
        Me.locali.Name = "locali"
        Me.locali.Size = New System.Drawing.Size(24, 20)
        Me.locali.TabIndex = 4
        '
        'Numeroini
        '
        Me.Numeroini.Location = New System.Drawing.Point(86, 37)
        Me.Numeroini.Name = "Numeroini"
        Me.Numeroini.Size = New System.Drawing.Size(100, 20)
        Me.Numeroini.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Nº Tarjeta:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(260, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Introducir Nº de Tarjeta Promocional"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(12, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 23)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "--"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(136, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Nº Sesion"
        '
        'nsesion
        '
        Me.nsesion.BackColor = System.Drawing.Color.White
        Me.nsesion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nsesion.Location = New System.Drawing.Point(196, 9)
        Me.nsesion.Name = "nsesion"
        Me.nsesion.Size = New System.Drawing.Size(66, 23)
        Me.nsesion.TabIndex = 4
        Me.nsesion.Text = "--"
        Me.nsesion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nticket
        '
        Me.nticket.BackColor = System.Drawing.Color.White
        Me.nticket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nticket.Location = New System.Drawing.Point(337, 9)
        Me.nticket.Name = "nticket"
        Me.nticket.Size = New System.Drawing.Size(66, 23)
        Me.nticket.TabIndex = 6
        Me.nticket.Text = "--"
        Me.nticket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(277, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Nº Ticket"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(6, 45)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(287, 23)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Linea de Venta"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(6, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(144, 23)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Vendedor"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nomven
        '
        Me.nomven.BackColor = System.Drawing.Color.White
        Me.nomven.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomven.Location = New System.Drawing.Point(147, 68)
        Me.nomven.Name = "nomven"
        Me.nomven.Size = New System.Drawing.Size(146, 23)
        Me.nomven.TabIndex = 9
        Me.nomven.Text = "Por Defecto"
        Me.nomven.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nomcli
        '
        Me.nomcli.BackColor = System.Drawing.Color.White
        Me.nomcli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomcli.Location = New System.Drawing.Point(147, 90)
        Me.nomcli.Name = "nomcli"
        Me.nomcli.Size = New System.Drawing.Size(146, 23)
        Me.nomcli.TabIndex = 11
        Me.nomcli.Text = "Por Defecto"
        Me.nomcli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(6, 90)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(144, 23)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Cliente"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puntosobrantes
        '
        Me.puntosobrantes.BackColor = System.Drawing.Color.White
        Me.puntosobrantes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.puntosobrantes.Location = New System.Drawing.Point(147, 112)
        Me.puntosobrantes.Name = "puntosobrantes"
        Me.puntosobrantes.Size = New System.Drawing.Size(146, 23)
        Me.puntosobrantes.TabIndex = 13
        Me.puntosobrantes.Text = "0"
        Me.puntosobrantes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(6, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(144, 23)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "Puntos Cliente"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numart2
        '
        Me.numart2.BackColor = System.Drawing.Color.White
        Me.numart2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numart2.ForeColor = System.Drawing.Color.Red
        Me.numart2.Location = New System.Drawing.Point(81, 134)
        Me.numart2.Name = "numart2"
        Me.numart2.Size = New System.Drawing.Size(69, 23)
        Me.numart2.TabIndex = 15
        Me.numart2.Text = "0"
        Me.numart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(6, 134)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(78, 23)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Nº Articulos"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'costepuntos
        '
        Me.costepuntos.BackColor = System.Drawing.Color.White
        Me.costepuntos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.costepuntos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costepuntos.ForeColor = System.Drawing.Color.Red
        Me.costepuntos.Location = New System.Drawing.Point(222, 134)
        Me.costepuntos.Name = "costepuntos"
        Me.costepuntos.Size = New System.Drawing.Size(71, 23)
        Me.costepuntos.TabIndex = 17
        Me.costepuntos.Text = "0"
        Me.costepuntos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(147, 134)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 23)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "Puntos uni."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'costeprecio
        '
        Me.costeprecio.BackColor = System.Drawing.Color.White
        Me.costeprecio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.costeprecio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costeprecio.ForeColor = System.Drawing.Color.Red
        Me.costeprecio.Location = New System.Drawing.Point(222, 156)
        Me.costeprecio.Name = "costeprecio"
        Me.costeprecio.Size = New System.Drawing.Size(71, 23)
        Me.costeprecio.TabIndex = 21
        Me.costeprecio.Text = "0"
        Me.costeprecio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(147, 156)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(78, 23)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Euros uni."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numart
        '
        Me.numart.BackColor = System.Drawing.Color.White
        Me.numart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numart.ForeColor = System.Drawing.Color.Red
        Me.numart.Location = New System.Drawing.Point(81, 156)
        Me.numart.Name = "numart"
        Me.numart.Size = New System.Drawing.Size(69, 23)
        Me.numart.TabIndex = 19
        Me.numart.Text = "0"
        Me.numart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(6, 156)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(78, 23)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Nº Articulos"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'codart
        '
        Me.codart.BackColor = System.Drawing.Color.White
        Me.codart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codart.ForeColor = System.Drawing.Color.Black
        Me.codart.Location = New System.Drawing.Point(260, 178)
        Me.codart.Name = "codart"
        Me.codart.Size = New System.Drawing.Size(33, 23)
        Me.codart.TabIndex = 25
        Me.codart.Text = "0"
        Me.codart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(6, 178)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(78, 23)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "Articulo"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nomart
        '
        Me.nomart.BackColor = System.Drawing.Color.White
        Me.nomart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomart.ForeColor = System.Drawing.Color.Red
        Me.nomart.Location = New System.Drawing.Point(81, 178)
        Me.nomart.Name = "nomart"
        Me.nomart.Size = New System.Drawing.Size(181, 23)
        Me.nomart.TabIndex = 26
        Me.nomart.Text = "(vacio)"
        Me.nomart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nomveh
        '
        Me.nomveh.BackColor = System.Drawing.Color.White
        Me.nomveh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomveh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomveh.ForeColor = System.Drawing.Color.Red
        Me.nomveh.Location = New System.Drawing.Point(81, 200)
        Me.nomveh.Name = "nomveh"
        Me.nomveh.Size = New System.Drawing.Size(212, 23)
        Me.nomveh.TabIndex = 29
        Me.nomveh.Text = "(vacio)"
        Me.nomveh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(6, 200)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(78, 23)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "Vehiculo"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtoventa
        '
        Me.dtoventa.BackColor = System.Drawing.Color.White
        Me.dtoventa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dtoventa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtoventa.ForeColor = System.Drawing.Color.Red
        Me.dtoventa.Location = New System.Drawing.Point(222, 222)
        Me.dtoventa.Name = "dtoventa"
        Me.dtoventa.Size = New System.Drawing.Size(71, 23)
        Me.dtoventa.TabIndex = 33
        Me.dtoventa.Text = "0"
        Me.dtoventa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(147, 222)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(78, 23)
        Me.Label53.TabIndex = 32
        Me.Label53.Text = "Descuento"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'costepreciot
        '
        Me.costepreciot.BackColor = System.Drawing.Color.White
        Me.costepreciot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.costepreciot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costepreciot.ForeColor = System.Drawing.Color.Red
        Me.costepreciot.Location = New System.Drawing.Point(81, 222)
        Me.costepreciot.Name = "costepreciot"
        Me.costepreciot.Size = New System.Drawing.Size(69, 23)
        Me.costepreciot.TabIndex = 31
        Me.costepreciot.Text = "0"
        Me.costepreciot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(6, 222)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(78, 23)
        Me.Label55.TabIndex = 30
        Me.Label55.Text = "Coste Euros"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puntosregalo
        '
        Me.puntosregalo.BackColor = System.Drawing.Color.White
        Me.puntosregalo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.puntosregalo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puntosregalo.ForeColor = System.Drawing.Color.Red
        Me.puntosregalo.Location = New System.Drawing.Point(222, 244)
        Me.puntosregalo.Name = "puntosregalo"
        Me.puntosregalo.Size = New System.Drawing.Size(71, 23)
        Me.puntosregalo.TabIndex = 37
        Me.puntosregalo.Text = "0"
        Me.puntosregalo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(147, 244)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(78, 23)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "Punt. Regalo"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'costepuntost
        '
        Me.costepuntost.BackColor = System.Drawing.Color.White
        Me.costepuntost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.costepuntost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costepuntost.ForeColor = System.Drawing.Color.Red
        Me.costepuntost.Location = New System.Drawing.Point(81, 244)
        Me.costepuntost.Name = "costepuntost"
        Me.costepuntost.Size = New System.Drawing.Size(69, 23)
        Me.costepuntost.TabIndex = 35
        Me.costepuntost.Text = "0"
        Me.costepuntost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(6, 244)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(78, 23)
        Me.Label59.TabIndex = 34
        Me.Label59.Text = "Coste Puntos"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label3
        '
        Me.label3.BackColor = System.Drawing.Color.White
        Me.label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label3.Location = New System.Drawing.Point(6, 267)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(287, 23)
        Me.label3.TabIndex = 38
        Me.label3.Text = "1"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'isButton4
        '
        Me.isButton4.Location = New System.Drawing.Point(6, 311)
        Me.isButton4.Name = "isButton4"
        Me.isButton4.Size = New System.Drawing.Size(286, 28)
        Me.isButton4.TabIndex = 39
        Me.isButton4.Text = "Buscar Cliente"
        Me.isButton4.UseVisualStyleBackColor = True
        '
        'isButton13
        '
        Me.isButton13.Location = New System.Drawing.Point(6, 345)
        Me.isButton13.Name = "isButton13"
        Me.isButton13.Size = New System.Drawing.Size(286, 28)
        Me.isButton13.TabIndex = 40
        Me.isButton13.Text = "Cerrar Arqueo"
        Me.isButton13.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Brown
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.nemp)
        Me.Panel11.Controls.Add(Me.Label62)
        Me.Panel11.Controls.Add(Me.codemp)
        Me.Panel11.Controls.Add(Me.Label67)
        Me.Panel11.Controls.Add(Me.isButton1)
        Me.Panel11.Controls.Add(Me.isButton3)
        Me.Panel11.Controls.Add(Me.Label68)
        Me.Panel11.ForeColor = System.Drawing.Color.White
        Me.Panel11.Location = New System.Drawing.Point(299, 71)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(297, 93)
        Me.Panel11.TabIndex = 41
        '
        'nemp
        '
        Me.nemp.AutoSize = True
        Me.nemp.Location = New System.Drawing.Point(162, 67)
        Me.nemp.Name = "nemp"
        Me.nemp.Size = New System.Drawing.Size(13, 13)
        Me.nemp.TabIndex = 6
        Me.nemp.Text = "--"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(99, 67)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 13)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "Empleado:"
        '
        'codemp
        '
        Me.codemp.AutoSize = True
        Me.codemp.Location = New System.Drawing.Point(61, 67)
        Me.codemp.Name = "codemp"
        Me.codemp.Size = New System.Drawing.Size(13, 13)
        Me.codemp.TabIndex = 4
        Me.codemp.Text = "--"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(12, 67)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(43, 13)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Codigo:"
        '
        'isButton1
        '
        Me.isButton1.ForeColor = System.Drawing.Color.Black
        Me.isButton1.Location = New System.Drawing.Point(102, 16)
        Me.isButton1.Name = "isButton1"
        Me.isButton1.Size = New System.Drawing.Size(165, 35)
        Me.isButton1.TabIndex = 2
        Me.isButton1.Text = "Huella Dactilar Empleado"
        Me.isButton1.UseVisualStyleBackColor = True
        '
        'isButton3
        '
        Me.isButton3.ForeColor = System.Drawing.Color.Black
        Me.isButton3.Location = New System.Drawing.Point(6, 16)
        Me.isButton3.Name = "isButton3"
        Me.isButton3.Size = New System.Drawing.Size(75, 35)
        Me.isButton3.TabIndex = 1
        Me.isButton3.Text = "Codigo"
        Me.isButton3.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(3, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(174, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Paso 1: Identificacion de Empleado"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Firebrick
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.nifcli)
        Me.Panel13.Controls.Add(Me.Button1)
        Me.Panel13.Controls.Add(Me.telcli)
        Me.Panel13.Controls.Add(Me.emailcli)
        Me.Panel13.Controls.Add(Me.isButton2)
        Me.Panel13.Controls.Add(Me.puntos)
        Me.Panel13.Controls.Add(Me.Label72)
        Me.Panel13.Controls.Add(Me.ncli)
        Me.Panel13.Controls.Add(Me.Label74)
        Me.Panel13.Controls.Add(Me.codcli)
        Me.Panel13.Controls.Add(Me.Label76)
        Me.Panel13.Controls.Add(Me.isButton7)
        Me.Panel13.Controls.Add(Me.Label77)
        Me.Panel13.ForeColor = System.Drawing.Color.White
        Me.Panel13.Location = New System.Drawing.Point(602, 71)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(297, 93)
        Me.Panel13.TabIndex = 42
        '
        'nifcli
        '
        Me.nifcli.AutoSize = True
        Me.nifcli.Location = New System.Drawing.Point(104, 61)
        Me.nifcli.Name = "nifcli"
        Me.nifcli.Size = New System.Drawing.Size(45, 13)
        Me.nifcli.TabIndex = 13
        Me.nifcli.Text = "Label22"
        Me.nifcli.Visible = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(252, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'telcli
        '
        Me.telcli.AutoSize = True
        Me.telcli.Location = New System.Drawing.Point(188, 50)
        Me.telcli.Name = "telcli"
        Me.telcli.Size = New System.Drawing.Size(45, 13)
        Me.telcli.TabIndex = 11
        Me.telcli.Text = "Label22"
        Me.telcli.Visible = False
        '
        'emailcli
        '
        Me.emailcli.AutoSize = True
        Me.emailcli.Location = New System.Drawing.Point(188, 63)
        Me.emailcli.Name = "emailcli"
        Me.emailcli.Size = New System.Drawing.Size(45, 13)
        Me.emailcli.TabIndex = 10
        Me.emailcli.Text = "Label22"
        Me.emailcli.Visible = False
        '
        'isButton2
        '
        Me.isButton2.ForeColor = System.Drawing.Color.Black
        Me.isButton2.Location = New System.Drawing.Point(112, 16)
        Me.isButton2.Name = "isButton2"
        Me.isButton2.Size = New System.Drawing.Size(165, 35)
        Me.isButton2.TabIndex = 9
        Me.isButton2.Text = "Huella Dactilar Cliente"
        Me.isButton2.UseVisualStyleBackColor = True
        '
        'puntos
        '
        Me.puntos.AutoSize = True
        Me.puntos.Location = New System.Drawing.Point(61, 54)
        Me.puntos.Name = "puntos"
        Me.puntos.Size = New System.Drawing.Size(13, 13)
        Me.puntos.TabIndex = 8
        Me.puntos.Text = "--"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(12, 54)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(43, 13)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Puntos:"
        '
        'ncli
        '
        Me.ncli.AutoSize = True
        Me.ncli.Location = New System.Drawing.Point(147, 67)
        Me.ncli.Name = "ncli"
        Me.ncli.Size = New System.Drawing.Size(13, 13)
        Me.ncli.TabIndex = 6
        Me.ncli.Text = "--"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(99, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(42, 13)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Cliente:"
        '
        'codcli
        '
        Me.codcli.AutoSize = True
        Me.codcli.Location = New System.Drawing.Point(61, 67)
        Me.codcli.Name = "codcli"
        Me.codcli.Size = New System.Drawing.Size(13, 13)
        Me.codcli.TabIndex = 4
        Me.codcli.Text = "--"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(12, 67)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(43, 13)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Codigo:"
        '
        'isButton7
        '
        Me.isButton7.ForeColor = System.Drawing.Color.Black
        Me.isButton7.Location = New System.Drawing.Point(15, 16)
        Me.isButton7.Name = "isButton7"
        Me.isButton7.Size = New System.Drawing.Size(81, 35)
        Me.isButton7.TabIndex = 1
        Me.isButton7.Text = "Codigo"
        Me.isButton7.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(3, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(159, 13)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Paso 2: Identificacion de Cliente"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Firebrick
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.option2)
        Me.Panel14.Controls.Add(Me.option5)
        Me.Panel14.Controls.Add(Me.option1)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.ForeColor = System.Drawing.Color.White
        Me.Panel14.Location = New System.Drawing.Point(299, 193)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(297, 62)
        Me.Panel14.TabIndex = 43
        '
        'option2
        '
        Me.option2.AutoSize = True
        Me.option2.Location = New System.Drawing.Point(209, 27)
        Me.option2.Name = "option2"
        Me.option2.Size = New System.Drawing.Size(58, 17)
        Me.option2.TabIndex = 3
        Me.option2.TabStop = True
        Me.option2.Text = "Puntos"
        Me.option2.UseVisualStyleBackColor = True
        '
        'option5
        '
        Me.option5.AutoSize = True
        Me.option5.Location = New System.Drawing.Point(93, 27)
        Me.option5.Name = "option5"
        Me.option5.Size = New System.Drawing.Size(94, 17)
        Me.option5.TabIndex = 2
        Me.option5.TabStop = True
        Me.option5.Text = "Tarjeta Credito"
        Me.option5.UseVisualStyleBackColor = True
        '
        'option1
        '
        Me.option1.AutoSize = True
        Me.option1.Location = New System.Drawing.Point(6, 27)
        Me.option1.Name = "option1"
        Me.option1.Size = New System.Drawing.Size(65, 17)
        Me.option1.TabIndex = 1
        Me.option1.TabStop = True
        Me.option1.Text = "Metalico"
        Me.option1.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(3, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(118, 13)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Paso 3: Forma de Pago"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Firebrick
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.cp)
        Me.Panel15.Controls.Add(Me.po)
        Me.Panel15.Controls.Add(Me.precio)
        Me.Panel15.Controls.Add(Me.Label82)
        Me.Panel15.Controls.Add(Me.Label83)
        Me.Panel15.Controls.Add(Me.Label84)
        Me.Panel15.Controls.Add(Me.Combo1)
        Me.Panel15.Controls.Add(Me.Label85)
        Me.Panel15.ForeColor = System.Drawing.Color.White
        Me.Panel15.Location = New System.Drawing.Point(602, 193)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(297, 62)
        Me.Panel15.TabIndex = 44
        '
        'cp
        '
        Me.cp.AutoSize = True
        Me.cp.Location = New System.Drawing.Point(229, 39)
        Me.cp.Name = "cp"
        Me.cp.Size = New System.Drawing.Size(13, 13)
        Me.cp.TabIndex = 7
        Me.cp.Text = "--"
        '
        'po
        '
        Me.po.AutoSize = True
        Me.po.Location = New System.Drawing.Point(229, 26)
        Me.po.Name = "po"
        Me.po.Size = New System.Drawing.Size(13, 13)
        Me.po.TabIndex = 6
        Me.po.Text = "--"
        '
        'precio
        '
        Me.precio.AutoSize = True
        Me.precio.Location = New System.Drawing.Point(229, 9)
        Me.precio.Name = "precio"
        Me.precio.Size = New System.Drawing.Size(13, 13)
        Me.precio.TabIndex = 5
        Me.precio.Text = "--"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(264, 39)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(27, 13)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "C.P."
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(264, 26)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(28, 13)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "P.O."
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(264, 9)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(13, 13)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "€"
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(13, 26)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(188, 21)
        Me.Combo1.TabIndex = 1
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(3, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(163, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Paso 4: Seleccion entre Articulos"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Firebrick
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Combo2)
        Me.Panel16.Controls.Add(Me.Label86)
        Me.Panel16.ForeColor = System.Drawing.Color.White
        Me.Panel16.Location = New System.Drawing.Point(298, 284)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(297, 58)
        Me.Panel16.TabIndex = 45
        '
        'Combo2
        '
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Location = New System.Drawing.Point(210, 13)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(68, 21)
        Me.Combo2.TabIndex = 1
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(3, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(146, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Paso 5: Numero de Unidades"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Firebrick
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Combo3)
        Me.Panel17.Controls.Add(Me.Label87)
        Me.Panel17.ForeColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(602, 284)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(297, 58)
        Me.Panel17.TabIndex = 46
        '
        'Combo3
        '
        Me.Combo3.FormattingEnabled = True
        Me.Combo3.Location = New System.Drawing.Point(13, 26)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.Size = New System.Drawing.Size(256, 21)
        Me.Combo3.TabIndex = 1
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(3, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(152, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Paso 6: Seleccion de Vehiculo"
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(299, 45)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(600, 23)
        Me.Label88.TabIndex = 47
        Me.Label88.Text = "Identificaciones"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Location = New System.Drawing.Point(299, 167)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(600, 23)
        Me.Label89.TabIndex = 48
        Me.Label89.Text = "Forma de Pago - Productos"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(299, 258)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(600, 23)
        Me.Label90.TabIndex = 49
        Me.Label90.Text = "Cantidad - Elegir Vehiculo"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(298, 345)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(600, 23)
        Me.Label91.TabIndex = 50
        Me.Label91.Text = "Tarjeta Promocional - Imprimir"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Firebrick
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.isButton12)
        Me.Panel18.Controls.Add(Me.dtotarjeta)
        Me.Panel18.Controls.Add(Me.Label99)
        Me.Panel18.Controls.Add(Me.localtarjeta)
        Me.Panel18.Controls.Add(Me.Label97)
        Me.Panel18.Controls.Add(Me.tipotarjeta)
        Me.Panel18.Controls.Add(Me.Label95)
        Me.Panel18.Controls.Add(Me.tarjetaventa)
        Me.Panel18.Controls.Add(Me.Label93)
        Me.Panel18.Controls.Add(Me.Label92)
        Me.Panel18.ForeColor = System.Drawing.Color.White
        Me.Panel18.Location = New System.Drawing.Point(298, 371)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(410, 72)
        Me.Panel18.TabIndex = 51
        '
        'isButton12
        '
        Me.isButton12.ForeColor = System.Drawing.Color.Black
        Me.isButton12.Location = New System.Drawing.Point(265, 6)
        Me.isButton12.Name = "isButton12"
        Me.isButton12.Size = New System.Drawing.Size(135, 35)
        Me.isButton12.TabIndex = 9
        Me.isButton12.Text = "Introducir Tarjeta"
        Me.isButton12.UseVisualStyleBackColor = True
        '
        'dtotarjeta
        '
        Me.dtotarjeta.AutoSize = True
        Me.dtotarjeta.Location = New System.Drawing.Point(374, 46)
        Me.dtotarjeta.Name = "dtotarjeta"
        Me.dtotarjeta.Size = New System.Drawing.Size(13, 13)
        Me.dtotarjeta.TabIndex = 8
        Me.dtotarjeta.Text = ""
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(307, 46)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(62, 13)
        Me.Label99.TabIndex = 7
        Me.Label99.Text = "Descuento:"
        '
        'localtarjeta
        '
        Me.localtarjeta.AutoSize = True
        Me.localtarjeta.Location = New System.Drawing.Point(238, 47)
        Me.localtarjeta.Name = "localtarjeta"
        Me.localtarjeta.Size = New System.Drawing.Size(13, 13)
        Me.localtarjeta.TabIndex = 6
        Me.localtarjeta.Text = ""
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(196, 47)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(36, 13)
        Me.Label97.TabIndex = 5
        Me.Label97.Text = "Local:"
        '
        'tipotarjeta
        '
        Me.tipotarjeta.AutoSize = True
        Me.tipotarjeta.Location = New System.Drawing.Point(128, 45)
        Me.tipotarjeta.Name = "tipotarjeta"
        Me.tipotarjeta.Size = New System.Drawing.Size(13, 13)
        Me.tipotarjeta.TabIndex = 4
        Me.tipotarjeta.Text = ""
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(91, 45)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(31, 13)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "Tipo:"
        '
        'tarjetaventa
        '
        Me.tarjetaventa.AutoSize = True
        Me.tarjetaventa.Location = New System.Drawing.Point(28, 45)
        Me.tarjetaventa.Name = "tarjetaventa"
        Me.tarjetaventa.Size = New System.Drawing.Size(57, 13)
        Me.tarjetaventa.TabIndex = 2
        Me.tarjetaventa.Text = ""
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(4, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 13)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "Nº"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(3, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(148, 13)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Introducir Tarjeta Promocional"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Firebrick
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.option4)
        Me.Panel19.Controls.Add(Me.option3)
        Me.Panel19.Controls.Add(Me.Label109)
        Me.Panel19.ForeColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(714, 372)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(185, 72)
        Me.Panel19.TabIndex = 52
        '
        'option4
        '
        Me.option4.AutoSize = True
        Me.option4.Location = New System.Drawing.Point(91, 38)
        Me.option4.Name = "option4"
        Me.option4.Size = New System.Drawing.Size(39, 17)
        Me.option4.TabIndex = 2
        Me.option4.Text = "No"
        Me.option4.UseVisualStyleBackColor = True
        '
        'option3
        '
        Me.option3.AutoSize = True
        Me.option3.Checked = True
        Me.option3.Location = New System.Drawing.Point(29, 38)
        Me.option3.Name = "option3"
        Me.option3.Size = New System.Drawing.Size(34, 17)
        Me.option3.TabIndex = 1
        Me.option3.TabStop = True
        Me.option3.Text = "Si"
        Me.option3.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(3, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(93, 13)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "¿ Imprimir Ticket ?"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Kabel Ult BT", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(950, 56)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(145, 11)
        Me.Label101.TabIndex = 96
        Me.Label101.Text = "Software - Biometria - Seguridad"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Kabel Ult BT", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(963, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(109, 25)
        Me.Label102.TabIndex = 95
        Me.Label102.Text = "VelneNix"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(905, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 94
        Me.PictureBox1.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Firebrick
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.telefono)
        Me.Panel20.Controls.Add(Me.Label111)
        Me.Panel20.Controls.Add(Me.direccion)
        Me.Panel20.Controls.Add(Me.Label108)
        Me.Panel20.Controls.Add(Me.nif)
        Me.Panel20.Controls.Add(Me.Label106)
        Me.Panel20.Controls.Add(Me.nempresa)
        Me.Panel20.Controls.Add(Me.Label103)
        Me.Panel20.Location = New System.Drawing.Point(905, 71)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 152)
        Me.Panel20.TabIndex = 97
        '
        'telefono
        '
        Me.telefono.AutoSize = True
        Me.telefono.ForeColor = System.Drawing.Color.White
        Me.telefono.Location = New System.Drawing.Point(6, 127)
        Me.telefono.Name = "telefono"
        Me.telefono.Size = New System.Drawing.Size(13, 13)
        Me.telefono.TabIndex = 7
        Me.telefono.Text = "--"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(6, 111)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(52, 13)
        Me.Label111.TabIndex = 6
        Me.Label111.Text = "Telefono:"
        '
        'direccion
        '
        Me.direccion.AutoSize = True
        Me.direccion.ForeColor = System.Drawing.Color.White
        Me.direccion.Location = New System.Drawing.Point(6, 88)
        Me.direccion.Name = "direccion"
        Me.direccion.Size = New System.Drawing.Size(13, 13)
        Me.direccion.TabIndex = 5
        Me.direccion.Text = "--"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(6, 72)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(55, 13)
        Me.Label108.TabIndex = 4
        Me.Label108.Text = "Direccion:"
        '
        'nif
        '
        Me.nif.AutoSize = True
        Me.nif.ForeColor = System.Drawing.Color.White
        Me.nif.Location = New System.Drawing.Point(3, 54)
        Me.nif.Name = "nif"
        Me.nif.Size = New System.Drawing.Size(13, 13)
        Me.nif.TabIndex = 3
        Me.nif.Text = "--"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(3, 38)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 13)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "CIF/NIF:"
        '
        'nempresa
        '
        Me.nempresa.AutoSize = True
        Me.nempresa.ForeColor = System.Drawing.Color.White
        Me.nempresa.Location = New System.Drawing.Point(3, 18)
        Me.nempresa.Name = "nempresa"
        Me.nempresa.Size = New System.Drawing.Size(13, 13)
        Me.nempresa.TabIndex = 1
        Me.nempresa.Text = "--"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(3, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(51, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "Empresa:"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(905, 227)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(190, 46)
        Me.Button8.TabIndex = 99
        Me.Button8.Text = "Salir"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(905, 278)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(191, 102)
        Me.Button9.TabIndex = 98
        Me.Button9.Text = "Cerrar Ticket"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'comentarios
        '
        Me.comentarios.BackColor = System.Drawing.Color.White
        Me.comentarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.comentarios.Controls.Add(Me.Button10)
        Me.comentarios.Controls.Add(Me.Label113)
        Me.comentarios.Controls.Add(Me.comen)
        Me.comentarios.Location = New System.Drawing.Point(597, 52)
        Me.comentarios.Name = "comentarios"
        Me.comentarios.Size = New System.Drawing.Size(297, 100)
        Me.comentarios.TabIndex = 100
        Me.comentarios.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(217, 69)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "OK"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(4, 7)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(68, 13)
        Me.Label113.TabIndex = 1
        Me.Label113.Text = "Comentarios:"
        '
        'comen
        '
        Me.comen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.comen.Location = New System.Drawing.Point(7, 25)
        Me.comen.Name = "comen"
        Me.comen.Size = New System.Drawing.Size(285, 41)
        Me.comen.TabIndex = 0
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(905, 384)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(190, 23)
        Me.Label114.TabIndex = 101
        Me.Label114.Text = "Servicios"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(905, 412)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(190, 31)
        Me.Button11.TabIndex = 102
        Me.Button11.Text = "Nuevo Servicio"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(6, 446)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(1089, 23)
        Me.Label115.TabIndex = 103
        Me.Label115.Text = "Listado de Servicios"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.DataGrid1.Location = New System.Drawing.Point(6, 470)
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
        Me.DataGrid1.Size = New System.Drawing.Size(1089, 159)
        Me.DataGrid1.TabIndex = 104
        '
        'vmetalico
        '
        Me.vmetalico.Location = New System.Drawing.Point(463, 16)
        Me.vmetalico.Name = "vmetalico"
        Me.vmetalico.Size = New System.Drawing.Size(24, 20)
        Me.vmetalico.TabIndex = 105
        Me.vmetalico.Visible = False
        '
        'vtarjeta
        '
        Me.vtarjeta.Location = New System.Drawing.Point(493, 17)
        Me.vtarjeta.Name = "vtarjeta"
        Me.vtarjeta.Size = New System.Drawing.Size(24, 20)
        Me.vtarjeta.TabIndex = 106
        Me.vtarjeta.Visible = False
        '
        'vpuntos
        '
        Me.vpuntos.Location = New System.Drawing.Point(526, 18)
        Me.vpuntos.Name = "vpuntos"
        Me.vpuntos.Size = New System.Drawing.Size(24, 20)
        Me.vpuntos.TabIndex = 107
        Me.vpuntos.Visible = False
        '
        'pregalados
        '
        Me.pregalados.Location = New System.Drawing.Point(553, 17)
        Me.pregalados.Name = "pregalados"
        Me.pregalados.Size = New System.Drawing.Size(24, 20)
        Me.pregalados.TabIndex = 108
        Me.pregalados.Visible = False
        '
        'prestados
        '
        Me.prestados.Location = New System.Drawing.Point(583, 18)
        Me.prestados.Name = "prestados"
        Me.prestados.Size = New System.Drawing.Size(24, 20)
        Me.prestados.TabIndex = 109
        Me.prestados.Visible = False
        '
        'tarjetas
        '
        Me.tarjetas.Location = New System.Drawing.Point(609, 18)
        Me.tarjetas.Name = "tarjetas"
        Me.tarjetas.Size = New System.Drawing.Size(24, 20)
        Me.tarjetas.TabIndex = 110
        Me.tarjetas.Visible = False
        '
        'nventas
        '
        Me.nventas.Location = New System.Drawing.Point(639, 17)
        Me.nventas.Name = "nventas"
        Me.nventas.Size = New System.Drawing.Size(24, 20)
        Me.nventas.TabIndex = 111
        Me.nventas.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10
        '
        'Timer3
        '
        Me.Timer3.Interval = 30000
        '
        'totalefectivo
        '
        Me.totalefectivo.Location = New System.Drawing.Point(430, 15)
        Me.totalefectivo.Name = "totalefectivo"
        Me.totalefectivo.Size = New System.Drawing.Size(24, 20)
        Me.totalefectivo.TabIndex = 112
        Me.totalefectivo.Visible = False
        '
        'nifcli2
        '
        Me.nifcli2.AutoSize = True
        Me.nifcli2.Location = New System.Drawing.Point(527, 311)
        Me.nifcli2.Name = "nifcli2"
        Me.nifcli2.Size = New System.Drawing.Size(45, 13)
        Me.nifcli2.TabIndex = 113
        Me.nifcli2.Text = "Label22"
        Me.nifcli2.Visible = False
        '
        'direccli
        '
        Me.direccli.AutoSize = True
        Me.direccli.Location = New System.Drawing.Point(747, 16)
        Me.direccli.Name = "direccli"
        Me.direccli.Size = New System.Drawing.Size(45, 13)
        Me.direccli.TabIndex = 114
        Me.direccli.Text = "Label22"
        Me.direccli.Visible = False
        '
        'direccli2
        '
        Me.direccli2.AutoSize = True
        Me.direccli2.Location = New System.Drawing.Point(535, 319)
        Me.direccli2.Name = "direccli2"
        Me.direccli2.Size = New System.Drawing.Size(45, 13)
        Me.direccli2.TabIndex = 115
        Me.direccli2.Text = "Label22"
        Me.direccli2.Visible = False
        '
        'form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1099, 635)
        Me.Controls.Add(Me.direccli2)
        Me.Controls.Add(Me.direccli)
        Me.Controls.Add(Me.nifcli2)
        Me.Controls.Add(Me.totalefectivo)
        Me.Controls.Add(Me.frame3)
        Me.Controls.Add(Me.frame4)
        Me.Controls.Add(Me.nventas)
        Me.Controls.Add(Me.tarjetas)
        Me.Controls.Add(Me.prestados)
        Me.Controls.Add(Me.pregalados)
        Me.Controls.Add(Me.comentarios)
        Me.Controls.Add(Me.vpuntos)
        Me.Controls.Add(Me.vtarjeta)
        Me.Controls.Add(Me.vmetalico)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.isButton13)
        Me.Controls.Add(Me.isButton4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.puntosregalo)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.costepuntost)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.dtoventa)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.costepreciot)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.nomveh)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.nomart)
        Me.Controls.Add(Me.codart)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.costeprecio)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.numart)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.costepuntos)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.numart2)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.puntosobrantes)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.nomcli)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.nomven)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.nticket)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.nsesion)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     Ventas"
        Me.frame3.ResumeLayout(False)
        Me.frame3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.frame4.ResumeLayout(False)
        Me.frame4.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.comentarios.ResumeLayout(False)
        Me.comentarios.PerformLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
