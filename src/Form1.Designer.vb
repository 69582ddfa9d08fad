Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AltaClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListadoDeClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesgloseDeVentasClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AltaDeEmpleadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListadoDeEmpleadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ComprobacionClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprobacionEmpleadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ArticulosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesgloseDeArticulosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSplitButton4 = New System.Windows.Forms.ToolStripSplitButton()
        Me.VentasDelDiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorFechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorImporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorEmpleadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorArticuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArqueosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiciosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton5 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AccesosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.versionb = New System.Windows.Forms.Label()
        Me.ver = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cusu = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.erro = New System.Windows.Forms.PictureBox()
        Me.bien = New System.Windows.Forms.PictureBox()
        Me.ok = New System.Windows.Forms.Button()
        Me.textcompro2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.textcompro = New System.Windows.Forms.TextBox()
        Me.password = New System.Windows.Forms.TextBox()
        Me.server = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nivel = New System.Windows.Forms.Label()
        Me.Usuario = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.estadoserv = New System.Windows.Forms.Label()
        Me.nservicio = New System.Windows.Forms.Label()
        Me.estadot = New System.Windows.Forms.Label()
        Me.nticket = New System.Windows.Forms.Label()
        Me.estados = New System.Windows.Forms.Label()
        Me.nsesion = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.cusu.SuspendLayout()
        CType(Me.erro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSplitButton1, Me.ToolStripButton2, Me.ToolStripSplitButton2, Me.ToolStripButton3, Me.ToolStripLabel1, Me.ToolStripSplitButton4, Me.ToolStripSplitButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1015, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripMenuItem})
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripButton1.Text = "Archivo"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaClientesToolStripMenuItem, Me.ListadoDeClientesToolStripMenuItem, Me.DesgloseDeVentasClientesToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripSplitButton1.Text = "Clientes"
        '
        'AltaClientesToolStripMenuItem
        '
        Me.AltaClientesToolStripMenuItem.Name = "AltaClientesToolStripMenuItem"
        Me.AltaClientesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AltaClientesToolStripMenuItem.Text = "Alta Clientes"
        '
        'ListadoDeClientesToolStripMenuItem
        '
        Me.ListadoDeClientesToolStripMenuItem.Name = "ListadoDeClientesToolStripMenuItem"
        Me.ListadoDeClientesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ListadoDeClientesToolStripMenuItem.Text = "Listado de Clientes"
        '
        'DesgloseDeVentasClientesToolStripMenuItem
        '
        Me.DesgloseDeVentasClientesToolStripMenuItem.Name = "DesgloseDeVentasClientesToolStripMenuItem"
        Me.DesgloseDeVentasClientesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DesgloseDeVentasClientesToolStripMenuItem.Text = "Desglose de Ventas Clientes"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaDeEmpleadosToolStripMenuItem, Me.ListadoDeEmpleadosToolStripMenuItem})
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(90, 22)
        Me.ToolStripButton2.Text = "Empleados"
        '
        'AltaDeEmpleadosToolStripMenuItem
        '
        Me.AltaDeEmpleadosToolStripMenuItem.Name = "AltaDeEmpleadosToolStripMenuItem"
        Me.AltaDeEmpleadosToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AltaDeEmpleadosToolStripMenuItem.Text = "Alta de Empleados"
        '
        'ListadoDeEmpleadosToolStripMenuItem
        '
        Me.ListadoDeEmpleadosToolStripMenuItem.Name = "ListadoDeEmpleadosToolStripMenuItem"
        Me.ListadoDeEmpleadosToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ListadoDeEmpleadosToolStripMenuItem.Text = "Listado de Empleados"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComprobacionClientesToolStripMenuItem, Me.ComprobacionEmpleadosToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripSplitButton2.Text = "Comprobacion de Huellas"
        '
        'ComprobacionClientesToolStripMenuItem
        '
        Me.ComprobacionClientesToolStripMenuItem.Name = "ComprobacionClientesToolStripMenuItem"
        Me.ComprobacionClientesToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ComprobacionClientesToolStripMenuItem.Text = "Comprobacion Clientes"
        '
        'ComprobacionEmpleadosToolStripMenuItem
        '
        Me.ComprobacionEmpleadosToolStripMenuItem.Name = "ComprobacionEmpleadosToolStripMenuItem"
        Me.ComprobacionEmpleadosToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ComprobacionEmpleadosToolStripMenuItem.Text = "Comprobacion Empleados"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArticulosToolStripMenuItem, Me.DesgloseDeArticulosToolStripMenuItem})
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripButton3.Text = "Articulos"
        '
        'ArticulosToolStripMenuItem
        '
        Me.ArticulosToolStripMenuItem.Name = "ArticulosToolStripMenuItem"
        Me.ArticulosToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ArticulosToolStripMenuItem.Text = "Articulos"
        '
        'DesgloseDeArticulosToolStripMenuItem
        '
        Me.DesgloseDeArticulosToolStripMenuItem.Name = "DesgloseDeArticulosToolStripMenuItem"
        Me.DesgloseDeArticulosToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DesgloseDeArticulosToolStripMenuItem.Text = "Desglose de Articulos"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Image = CType(resources.GetObject("ToolStripLabel1.Image"), System.Drawing.Image)
        Me.ToolStripLabel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripLabel1.Text = "Tarjetas de Promocion"
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VentasDelDiaToolStripMenuItem, Me.BusquedaVentasPorFechaToolStripMenuItem, Me.BusquedaVentasPorImporteToolStripMenuItem, Me.BusquedaVentasPorClienteToolStripMenuItem, Me.BusquedaVentasPorEmpleadoToolStripMenuItem, Me.BusquedaVentasPorArticuloToolStripMenuItem, Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem, Me.ArqueosToolStripMenuItem, Me.ServiciosToolStripMenuItem})
        Me.ToolStripSplitButton4.Image = CType(resources.GetObject("ToolStripSplitButton4.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripSplitButton4.Text = "Ventas"
        '
        'VentasDelDiaToolStripMenuItem
        '
        Me.VentasDelDiaToolStripMenuItem.Name = "VentasDelDiaToolStripMenuItem"
        Me.VentasDelDiaToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.VentasDelDiaToolStripMenuItem.Text = "Ventas del Dia"
        '
        'BusquedaVentasPorFechaToolStripMenuItem
        '
        Me.BusquedaVentasPorFechaToolStripMenuItem.Name = "BusquedaVentasPorFechaToolStripMenuItem"
        Me.BusquedaVentasPorFechaToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorFechaToolStripMenuItem.Text = "Busqueda Ventas por Fecha"
        '
        'BusquedaVentasPorImporteToolStripMenuItem
        '
        Me.BusquedaVentasPorImporteToolStripMenuItem.Name = "BusquedaVentasPorImporteToolStripMenuItem"
        Me.BusquedaVentasPorImporteToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorImporteToolStripMenuItem.Text = "Busqueda Ventas por Importe"
        '
        'BusquedaVentasPorClienteToolStripMenuItem
        '
        Me.BusquedaVentasPorClienteToolStripMenuItem.Name = "BusquedaVentasPorClienteToolStripMenuItem"
        Me.BusquedaVentasPorClienteToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorClienteToolStripMenuItem.Text = "Busqueda Ventas por Cliente"
        '
        'BusquedaVentasPorEmpleadoToolStripMenuItem
        '
        Me.BusquedaVentasPorEmpleadoToolStripMenuItem.Name = "BusquedaVentasPorEmpleadoToolStripMenuItem"
        Me.BusquedaVentasPorEmpleadoToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorEmpleadoToolStripMenuItem.Text = "Busqueda Ventas por Empleado"
        '
        'BusquedaVentasPorArticuloToolStripMenuItem
        '
        Me.BusquedaVentasPorArticuloToolStripMenuItem.Name = "BusquedaVentasPorArticuloToolStripMenuItem"
        Me.BusquedaVentasPorArticuloToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorArticuloToolStripMenuItem.Text = "Busqueda Ventas por Articulo"
        '
        'BusquedaVentasPorTipoDeCobroToolStripMenuItem
        '
        Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem.Name = "BusquedaVentasPorTipoDeCobroToolStripMenuItem"
        Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem.Text = "Busqueda Ventas por Tipo de Cobro"
        Me.BusquedaVentasPorTipoDeCobroToolStripMenuItem.Visible = False
        '
        'ArqueosToolStripMenuItem
        '
        Me.ArqueosToolStripMenuItem.Name = "ArqueosToolStripMenuItem"
        Me.ArqueosToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ArqueosToolStripMenuItem.Text = "Arqueos"
        '
        'ServiciosToolStripMenuItem
        '
        Me.ServiciosToolStripMenuItem.Name = "ServiciosToolStripMenuItem"
        Me.ServiciosToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ServiciosToolStripMenuItem.Text = "Servicios"
        '
        'ToolStripSplitButton5
        '
        Me.ToolStripSplitButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccesosToolStripMenuItem, Me.OpcionesToolStripMenuItem, Me.AcerToolStripMenuItem})
        Me.ToolStripSplitButton5.Image = CType(resources.GetObject("ToolStripSplitButton5.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton5.Name = "ToolStripSplitButton5"
        Me.ToolStripSplitButton5.Size = New System.Drawing.Size(105, 22)
        Me.ToolStripSplitButton5.Text = "Configuracion"
        '
        'AccesosToolStripMenuItem
        '
        Me.AccesosToolStripMenuItem.Name = "AccesosToolStripMenuItem"
        Me.AccesosToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AccesosToolStripMenuItem.Text = "Accesos"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.OpcionesToolStripMenuItem.Text = "Opciones"
        '
        'AcerToolStripMenuItem
        '
        Me.AcerToolStripMenuItem.Name = "AcerToolStripMenuItem"
        Me.AcerToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AcerToolStripMenuItem.Text = "Acerca de ..."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Kabel Ult BT", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(908, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 39)
        Me.Label8.TabIndex = 89
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Kabel Ult BT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(838, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 14)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Velnenix Sistema de Puntos"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Kabel Ult BT", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(881, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 45)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "JALRENOR"
        '
        'versionb
        '
        Me.versionb.BackColor = System.Drawing.Color.Transparent
        Me.versionb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionb.ForeColor = System.Drawing.Color.White
        Me.versionb.Location = New System.Drawing.Point(839, 125)
        Me.versionb.Name = "versionb"
        Me.versionb.Size = New System.Drawing.Size(160, 13)
        Me.versionb.TabIndex = 86
        Me.versionb.Text = "Es preciso actualizar la BD"
        Me.versionb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ver
        '
        Me.ver.AutoSize = True
        Me.ver.BackColor = System.Drawing.Color.Transparent
        Me.ver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ver.ForeColor = System.Drawing.Color.White
        Me.ver.Location = New System.Drawing.Point(918, 109)
        Me.ver.Name = "ver"
        Me.ver.Size = New System.Drawing.Size(49, 13)
        Me.ver.TabIndex = 85
        Me.ver.Text = "Version"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(867, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Version"
        '
        'cusu
        '
        Me.cusu.BackColor = System.Drawing.Color.Transparent
        Me.cusu.Controls.Add(Me.Button1)
        Me.cusu.Controls.Add(Me.erro)
        Me.cusu.Controls.Add(Me.bien)
        Me.cusu.Controls.Add(Me.ok)
        Me.cusu.Controls.Add(Me.textcompro2)
        Me.cusu.Controls.Add(Me.Label2)
        Me.cusu.Controls.Add(Me.Label1)
        Me.cusu.Controls.Add(Me.textcompro)
        Me.cusu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cusu.ForeColor = System.Drawing.Color.White
        Me.cusu.Location = New System.Drawing.Point(385, 47)
        Me.cusu.Name = "cusu"
        Me.cusu.Size = New System.Drawing.Size(271, 163)
        Me.cusu.TabIndex = 83
        Me.cusu.TabStop = False
        Me.cusu.Text = "Comprobacion de Huellas"
        Me.cusu.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(148, 134)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'erro
        '
        Me.erro.Image = CType(resources.GetObject("erro.Image"), System.Drawing.Image)
        Me.erro.Location = New System.Drawing.Point(39, 108)
        Me.erro.Name = "erro"
        Me.erro.Size = New System.Drawing.Size(34, 29)
        Me.erro.TabIndex = 30
        Me.erro.TabStop = False
        Me.erro.Visible = False
        '
        'bien
        '
        Me.bien.Image = CType(resources.GetObject("bien.Image"), System.Drawing.Image)
        Me.bien.Location = New System.Drawing.Point(39, 108)
        Me.bien.Name = "bien"
        Me.bien.Size = New System.Drawing.Size(30, 27)
        Me.bien.TabIndex = 29
        Me.bien.TabStop = False
        Me.bien.Visible = False
        '
        'ok
        '
        Me.ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ok.Location = New System.Drawing.Point(131, 99)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(111, 25)
        Me.ok.TabIndex = 17
        Me.ok.Text = "Comprobar"
        Me.ok.UseVisualStyleBackColor = True
        '
        'textcompro2
        '
        Me.textcompro2.Location = New System.Drawing.Point(131, 69)
        Me.textcompro2.Name = "textcompro2"
        Me.textcompro2.Size = New System.Drawing.Size(112, 20)
        Me.textcompro2.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(26, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Nombre Usuario"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(26, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Codigo Usuario"
        '
        'textcompro
        '
        Me.textcompro.Location = New System.Drawing.Point(132, 39)
        Me.textcompro.Name = "textcompro"
        Me.textcompro.Size = New System.Drawing.Size(112, 20)
        Me.textcompro.TabIndex = 13
        '
        'password
        '
        Me.password.Location = New System.Drawing.Point(719, 38)
        Me.password.Name = "password"
        Me.password.Size = New System.Drawing.Size(120, 20)
        Me.password.TabIndex = 82
        Me.password.Visible = False
        '
        'server
        '
        Me.server.Location = New System.Drawing.Point(865, 38)
        Me.server.Name = "server"
        Me.server.Size = New System.Drawing.Size(120, 20)
        Me.server.TabIndex = 81
        Me.server.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 620)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1015, 22)
        Me.StatusStrip1.TabIndex = 90
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(59, 17)
        Me.ToolStripStatusLabel1.Text = "Sin datos."
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(69, 17)
        Me.ToolStripStatusLabel2.Text = "Conexion OK"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Kabel Ult BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(90, 601)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(204, 16)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Software - Biometria - Seguridad"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Kabel Ult BT", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(118, 567)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 35)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "VelneNix"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 534)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'Text9
        '
        Me.Text9.Location = New System.Drawing.Point(900, 322)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(100, 20)
        Me.Text9.TabIndex = 94
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.nivel)
        Me.GroupBox2.Controls.Add(Me.Usuario)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.estadoserv)
        Me.GroupBox2.Controls.Add(Me.nservicio)
        Me.GroupBox2.Controls.Add(Me.estadot)
        Me.GroupBox2.Controls.Add(Me.nticket)
        Me.GroupBox2.Controls.Add(Me.estados)
        Me.GroupBox2.Controls.Add(Me.nsesion)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(832, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(171, 248)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de JALRENOR"
        '
        'nivel
        '
        Me.nivel.AutoSize = True
        Me.nivel.Location = New System.Drawing.Point(85, 49)
        Me.nivel.Name = "nivel"
        Me.nivel.Size = New System.Drawing.Size(14, 13)
        Me.nivel.TabIndex = 15
        Me.nivel.Text = "0"
        '
        'Usuario
        '
        Me.Usuario.AutoSize = True
        Me.Usuario.Location = New System.Drawing.Point(85, 25)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(75, 13)
        Me.Usuario.TabIndex = 14
        Me.Usuario.Text = "Por Defecto"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Nivel:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Usuario:"
        '
        'estadoserv
        '
        Me.estadoserv.AutoSize = True
        Me.estadoserv.Location = New System.Drawing.Point(85, 201)
        Me.estadoserv.Name = "estadoserv"
        Me.estadoserv.Size = New System.Drawing.Size(11, 13)
        Me.estadoserv.TabIndex = 11
        Me.estadoserv.Text = "-"
        '
        'nservicio
        '
        Me.nservicio.AutoSize = True
        Me.nservicio.Location = New System.Drawing.Point(85, 177)
        Me.nservicio.Name = "nservicio"
        Me.nservicio.Size = New System.Drawing.Size(11, 13)
        Me.nservicio.TabIndex = 10
        Me.nservicio.Text = "-"
        '
        'estadot
        '
        Me.estadot.AutoSize = True
        Me.estadot.Location = New System.Drawing.Point(85, 149)
        Me.estadot.Name = "estadot"
        Me.estadot.Size = New System.Drawing.Size(11, 13)
        Me.estadot.TabIndex = 9
        Me.estadot.Text = "-"
        '
        'nticket
        '
        Me.nticket.AutoSize = True
        Me.nticket.Location = New System.Drawing.Point(85, 125)
        Me.nticket.Name = "nticket"
        Me.nticket.Size = New System.Drawing.Size(11, 13)
        Me.nticket.TabIndex = 8
        Me.nticket.Text = "-"
        '
        'estados
        '
        Me.estados.AutoSize = True
        Me.estados.Location = New System.Drawing.Point(85, 97)
        Me.estados.Name = "estados"
        Me.estados.Size = New System.Drawing.Size(11, 13)
        Me.estados.TabIndex = 7
        Me.estados.Text = "-"
        '
        'nsesion
        '
        Me.nsesion.AutoSize = True
        Me.nsesion.Location = New System.Drawing.Point(85, 73)
        Me.nsesion.Name = "nsesion"
        Me.nsesion.Size = New System.Drawing.Size(11, 13)
        Me.nsesion.TabIndex = 6
        Me.nsesion.Text = "-"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Estado:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Servicio:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 149)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Estado:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Ticket:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Estado:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Sesion:"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(832, 477)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 99)
        Me.Button2.TabIndex = 96
        Me.Button2.Text = "Iniciar Venta"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(833, 417)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(165, 46)
        Me.Button3.TabIndex = 97
        Me.Button3.Text = "Cambio de Usuario"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1015, 642)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.versionb)
        Me.Controls.Add(Me.ver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cusu)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.server)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " JALRENOR"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.cusu.ResumeLayout(False)
        Me.cusu.PerformLayout()
        CType(Me.erro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
