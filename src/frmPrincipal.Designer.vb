<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bandera = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.frTipoProducto = New System.Windows.Forms.Panel()
        Me.cmdProductoElaborado = New System.Windows.Forms.Button()
        Me.cmdProductoGenerico = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdRecargoEquiv = New System.Windows.Forms.Button()
        Me.cmdAgenciaTransportes = New System.Windows.Forms.Button()
        Me.PanelGrati = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdSubSecciones = New System.Windows.Forms.Button()
        Me.cmdPaises = New System.Windows.Forms.Button()
        Me.cmdZonas = New System.Windows.Forms.Button()
        Me.cmdTipodeCliente = New System.Windows.Forms.Button()
        Me.cmdBancos = New System.Windows.Forms.Button()
        Me.cmdTarifas = New System.Windows.Forms.Button()
        Me.cmdCambioPrecios = New System.Windows.Forms.Button()
        Me.cmdFPago = New System.Windows.Forms.Button()
        Me.cmdSecciones = New System.Windows.Forms.Button()
        Me.cmdEmpleados = New System.Windows.Forms.Button()
        Me.cmdClientes = New System.Windows.Forms.Button()
        Me.cmdServicios = New System.Windows.Forms.Button()
        Me.cmdProveedores = New System.Windows.Forms.Button()
        Me.cmdProductos = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.frTipoProducto.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelGrati.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Bandera)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 60)
        Me.Panel1.TabIndex = 0
        '
        'Bandera
        '
        Me.Bandera.Image = CType(resources.GetObject("Bandera.Image"), System.Drawing.Image)
        Me.Bandera.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bandera.Location = New System.Drawing.Point(940, 8)
        Me.Bandera.Name = "Bandera"
        Me.Bandera.Size = New System.Drawing.Size(56, 44)
        Me.Bandera.TabIndex = 1
        Me.Bandera.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mantenimiento"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1008, 4)
        Me.Panel2.TabIndex = 1
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(880, 560)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(110, 40)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = ""
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel3.Controls.Add(Me.frTipoProducto)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Location = New System.Drawing.Point(0, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1008, 617)
        Me.Panel3.TabIndex = 2
        '
        'frTipoProducto
        '
        Me.frTipoProducto.Controls.Add(Me.cmdProductoElaborado)
        Me.frTipoProducto.Controls.Add(Me.cmdProductoGenerico)
        Me.frTipoProducto.Controls.Add(Me.Label10)
        Me.frTipoProducto.Location = New System.Drawing.Point(12, 12)
        Me.frTipoProducto.Name = "frTipoProducto"
        Me.frTipoProducto.Size = New System.Drawing.Size(980, 530)
        Me.frTipoProducto.TabIndex = 1
        Me.frTipoProducto.Visible = False
        '
        'cmdProductoElaborado
        '
        Me.cmdProductoElaborado.BackColor = System.Drawing.Color.White
        Me.cmdProductoElaborado.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductoElaborado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductoElaborado.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductoElaborado.ForeColor = System.Drawing.Color.Black
        Me.cmdProductoElaborado.Image = CType(resources.GetObject("cmdProductoElaborado.Image"), System.Drawing.Image)
        Me.cmdProductoElaborado.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdProductoElaborado.Location = New System.Drawing.Point(250, 150)
        Me.cmdProductoElaborado.Name = "cmdProductoElaborado"
        Me.cmdProductoElaborado.Size = New System.Drawing.Size(220, 120)
        Me.cmdProductoElaborado.TabIndex = 0
        Me.cmdProductoElaborado.Text = ""
        Me.cmdProductoElaborado.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdProductoElaborado.UseVisualStyleBackColor = False
        '
        'cmdProductoGenerico
        '
        Me.cmdProductoGenerico.BackColor = System.Drawing.Color.White
        Me.cmdProductoGenerico.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductoGenerico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductoGenerico.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductoGenerico.ForeColor = System.Drawing.Color.Black
        Me.cmdProductoGenerico.Image = CType(resources.GetObject("cmdProductoGenerico.Image"), System.Drawing.Image)
        Me.cmdProductoGenerico.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdProductoGenerico.Location = New System.Drawing.Point(510, 150)
        Me.cmdProductoGenerico.Name = "cmdProductoGenerico"
        Me.cmdProductoGenerico.Size = New System.Drawing.Size(220, 120)
        Me.cmdProductoGenerico.TabIndex = 1
        Me.cmdProductoGenerico.Text = ""
        Me.cmdProductoGenerico.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdProductoGenerico.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(250, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(480, 40)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmdRecargoEquiv)
        Me.Panel4.Controls.Add(Me.cmdAgenciaTransportes)
        Me.Panel4.Controls.Add(Me.PanelGrati)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.cmdSubSecciones)
        Me.Panel4.Controls.Add(Me.cmdPaises)
        Me.Panel4.Controls.Add(Me.cmdZonas)
        Me.Panel4.Controls.Add(Me.cmdTipodeCliente)
        Me.Panel4.Controls.Add(Me.cmdBancos)
        Me.Panel4.Controls.Add(Me.cmdTarifas)
        Me.Panel4.Controls.Add(Me.cmdCambioPrecios)
        Me.Panel4.Controls.Add(Me.cmdFPago)
        Me.Panel4.Controls.Add(Me.cmdSecciones)
        Me.Panel4.Controls.Add(Me.cmdEmpleados)
        Me.Panel4.Controls.Add(Me.cmdClientes)
        Me.Panel4.Controls.Add(Me.cmdServicios)
        Me.Panel4.Controls.Add(Me.cmdProveedores)
        Me.Panel4.Controls.Add(Me.cmdProductos)
        Me.Panel4.Location = New System.Drawing.Point(12, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(980, 530)
        Me.Panel4.TabIndex = 0
        '
        'cmdRecargoEquiv
        '
        Me.cmdRecargoEquiv.BackColor = System.Drawing.Color.White
        Me.cmdRecargoEquiv.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRecargoEquiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRecargoEquiv.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRecargoEquiv.ForeColor = System.Drawing.Color.Black
        Me.cmdRecargoEquiv.Image = CType(resources.GetObject("cmdRecargoEquiv.Image"), System.Drawing.Image)
        Me.cmdRecargoEquiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRecargoEquiv.Location = New System.Drawing.Point(740, 230)
        Me.cmdRecargoEquiv.Name = "cmdRecargoEquiv"
        Me.cmdRecargoEquiv.Size = New System.Drawing.Size(220, 60)
        Me.cmdRecargoEquiv.TabIndex = 17
        Me.cmdRecargoEquiv.Text = ""
        Me.cmdRecargoEquiv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRecargoEquiv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRecargoEquiv.UseVisualStyleBackColor = False
        '
        'cmdAgenciaTransportes
        '
        Me.cmdAgenciaTransportes.BackColor = System.Drawing.Color.White
        Me.cmdAgenciaTransportes.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdAgenciaTransportes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAgenciaTransportes.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgenciaTransportes.ForeColor = System.Drawing.Color.Black
        Me.cmdAgenciaTransportes.Image = CType(resources.GetObject("cmdAgenciaTransportes.Image"), System.Drawing.Image)
        Me.cmdAgenciaTransportes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgenciaTransportes.Location = New System.Drawing.Point(500, 230)
        Me.cmdAgenciaTransportes.Name = "cmdAgenciaTransportes"
        Me.cmdAgenciaTransportes.Size = New System.Drawing.Size(220, 60)
        Me.cmdAgenciaTransportes.TabIndex = 16
        Me.cmdAgenciaTransportes.Text = ""
        Me.cmdAgenciaTransportes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAgenciaTransportes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAgenciaTransportes.UseVisualStyleBackColor = False
        Me.cmdAgenciaTransportes.Visible = False
        '
        'PanelGrati
        '
        Me.PanelGrati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelGrati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrati.Controls.Add(Me.Label2)
        Me.PanelGrati.Controls.Add(Me.PictureBox2)
        Me.PanelGrati.Controls.Add(Me.Label3)
        Me.PanelGrati.Controls.Add(Me.Label4)
        Me.PanelGrati.Controls.Add(Me.Label9)
        Me.PanelGrati.Location = New System.Drawing.Point(20, 380)
        Me.PanelGrati.Name = "PanelGrati"
        Me.PanelGrati.Size = New System.Drawing.Size(940, 130)
        Me.PanelGrati.TabIndex = 15
        Me.PanelGrati.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(140, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(140, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(140, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(560, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 40)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(20, 380)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(940, 130)
        Me.Panel5.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(140, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 108)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(140, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 20)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(140, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(560, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 40)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdSubSecciones
        '
        Me.cmdSubSecciones.BackColor = System.Drawing.Color.White
        Me.cmdSubSecciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdSubSecciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubSecciones.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubSecciones.ForeColor = System.Drawing.Color.Black
        Me.cmdSubSecciones.Image = CType(resources.GetObject("cmdSubSecciones.Image"), System.Drawing.Image)
        Me.cmdSubSecciones.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubSecciones.Location = New System.Drawing.Point(260, 230)
        Me.cmdSubSecciones.Name = "cmdSubSecciones"
        Me.cmdSubSecciones.Size = New System.Drawing.Size(220, 60)
        Me.cmdSubSecciones.TabIndex = 13
        Me.cmdSubSecciones.Text = ""
        Me.cmdSubSecciones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSubSecciones.UseVisualStyleBackColor = False
        '
        'cmdPaises
        '
        Me.cmdPaises.BackColor = System.Drawing.Color.White
        Me.cmdPaises.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdPaises.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPaises.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPaises.ForeColor = System.Drawing.Color.Black
        Me.cmdPaises.Image = CType(resources.GetObject("cmdPaises.Image"), System.Drawing.Image)
        Me.cmdPaises.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPaises.Location = New System.Drawing.Point(20, 230)
        Me.cmdPaises.Name = "cmdPaises"
        Me.cmdPaises.Size = New System.Drawing.Size(220, 60)
        Me.cmdPaises.TabIndex = 12
        Me.cmdPaises.Text = ""
        Me.cmdPaises.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPaises.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPaises.UseVisualStyleBackColor = False
        '
        'cmdZonas
        '
        Me.cmdZonas.BackColor = System.Drawing.Color.White
        Me.cmdZonas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdZonas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZonas.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZonas.ForeColor = System.Drawing.Color.Black
        Me.cmdZonas.Image = CType(resources.GetObject("cmdZonas.Image"), System.Drawing.Image)
        Me.cmdZonas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZonas.Location = New System.Drawing.Point(740, 160)
        Me.cmdZonas.Name = "cmdZonas"
        Me.cmdZonas.Size = New System.Drawing.Size(220, 60)
        Me.cmdZonas.TabIndex = 11
        Me.cmdZonas.Text = ""
        Me.cmdZonas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdZonas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdZonas.UseVisualStyleBackColor = False
        '
        'cmdTipodeCliente
        '
        Me.cmdTipodeCliente.BackColor = System.Drawing.Color.White
        Me.cmdTipodeCliente.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdTipodeCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTipodeCliente.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTipodeCliente.ForeColor = System.Drawing.Color.Black
        Me.cmdTipodeCliente.Image = CType(resources.GetObject("cmdTipodeCliente.Image"), System.Drawing.Image)
        Me.cmdTipodeCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTipodeCliente.Location = New System.Drawing.Point(500, 160)
        Me.cmdTipodeCliente.Name = "cmdTipodeCliente"
        Me.cmdTipodeCliente.Size = New System.Drawing.Size(220, 60)
        Me.cmdTipodeCliente.TabIndex = 10
        Me.cmdTipodeCliente.Text = ""
        Me.cmdTipodeCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTipodeCliente.UseVisualStyleBackColor = False
        '
        'cmdBancos
        '
        Me.cmdBancos.BackColor = System.Drawing.Color.White
        Me.cmdBancos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBancos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBancos.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBancos.ForeColor = System.Drawing.Color.Black
        Me.cmdBancos.Image = CType(resources.GetObject("cmdBancos.Image"), System.Drawing.Image)
        Me.cmdBancos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBancos.Location = New System.Drawing.Point(260, 160)
        Me.cmdBancos.Name = "cmdBancos"
        Me.cmdBancos.Size = New System.Drawing.Size(220, 60)
        Me.cmdBancos.TabIndex = 9
        Me.cmdBancos.Text = ""
        Me.cmdBancos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBancos.UseVisualStyleBackColor = False
        '
        'cmdTarifas
        '
        Me.cmdTarifas.BackColor = System.Drawing.Color.White
        Me.cmdTarifas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdTarifas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTarifas.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTarifas.ForeColor = System.Drawing.Color.Black
        Me.cmdTarifas.Image = CType(resources.GetObject("cmdTarifas.Image"), System.Drawing.Image)
        Me.cmdTarifas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTarifas.Location = New System.Drawing.Point(20, 160)
        Me.cmdTarifas.Name = "cmdTarifas"
        Me.cmdTarifas.Size = New System.Drawing.Size(220, 60)
        Me.cmdTarifas.TabIndex = 8
        Me.cmdTarifas.Text = ""
        Me.cmdTarifas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTarifas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTarifas.UseVisualStyleBackColor = False
        '
        'cmdCambioPrecios
        '
        Me.cmdCambioPrecios.BackColor = System.Drawing.Color.White
        Me.cmdCambioPrecios.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdCambioPrecios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCambioPrecios.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCambioPrecios.ForeColor = System.Drawing.Color.Black
        Me.cmdCambioPrecios.Image = CType(resources.GetObject("cmdCambioPrecios.Image"), System.Drawing.Image)
        Me.cmdCambioPrecios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCambioPrecios.Location = New System.Drawing.Point(740, 90)
        Me.cmdCambioPrecios.Name = "cmdCambioPrecios"
        Me.cmdCambioPrecios.Size = New System.Drawing.Size(220, 60)
        Me.cmdCambioPrecios.TabIndex = 7
        Me.cmdCambioPrecios.Text = ""
        Me.cmdCambioPrecios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCambioPrecios.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdCambioPrecios.UseVisualStyleBackColor = False
        '
        'cmdFPago
        '
        Me.cmdFPago.BackColor = System.Drawing.Color.White
        Me.cmdFPago.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdFPago.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFPago.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFPago.ForeColor = System.Drawing.Color.Black
        Me.cmdFPago.Image = CType(resources.GetObject("cmdFPago.Image"), System.Drawing.Image)
        Me.cmdFPago.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFPago.Location = New System.Drawing.Point(500, 90)
        Me.cmdFPago.Name = "cmdFPago"
        Me.cmdFPago.Size = New System.Drawing.Size(220, 60)
        Me.cmdFPago.TabIndex = 6
        Me.cmdFPago.Text = ""
        Me.cmdFPago.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdFPago.UseVisualStyleBackColor = False
        '
        'cmdSecciones
        '
        Me.cmdSecciones.BackColor = System.Drawing.Color.White
        Me.cmdSecciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdSecciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSecciones.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSecciones.ForeColor = System.Drawing.Color.Black
        Me.cmdSecciones.Image = CType(resources.GetObject("cmdSecciones.Image"), System.Drawing.Image)
        Me.cmdSecciones.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSecciones.Location = New System.Drawing.Point(260, 90)
        Me.cmdSecciones.Name = "cmdSecciones"
        Me.cmdSecciones.Size = New System.Drawing.Size(220, 60)
        Me.cmdSecciones.TabIndex = 5
        Me.cmdSecciones.Text = ""
        Me.cmdSecciones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSecciones.UseVisualStyleBackColor = False
        '
        'cmdEmpleados
        '
        Me.cmdEmpleados.BackColor = System.Drawing.Color.White
        Me.cmdEmpleados.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEmpleados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpleados.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmpleados.ForeColor = System.Drawing.Color.Black
        Me.cmdEmpleados.Image = CType(resources.GetObject("cmdEmpleados.Image"), System.Drawing.Image)
        Me.cmdEmpleados.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEmpleados.Location = New System.Drawing.Point(20, 90)
        Me.cmdEmpleados.Name = "cmdEmpleados"
        Me.cmdEmpleados.Size = New System.Drawing.Size(220, 60)
        Me.cmdEmpleados.TabIndex = 4
        Me.cmdEmpleados.Text = ""
        Me.cmdEmpleados.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEmpleados.UseVisualStyleBackColor = False
        '
        'cmdClientes
        '
        Me.cmdClientes.BackColor = System.Drawing.Color.White
        Me.cmdClientes.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClientes.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClientes.ForeColor = System.Drawing.Color.Black
        Me.cmdClientes.Image = CType(resources.GetObject("cmdClientes.Image"), System.Drawing.Image)
        Me.cmdClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClientes.Location = New System.Drawing.Point(740, 20)
        Me.cmdClientes.Name = "cmdClientes"
        Me.cmdClientes.Size = New System.Drawing.Size(220, 60)
        Me.cmdClientes.TabIndex = 3
        Me.cmdClientes.Text = ""
        Me.cmdClientes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClientes.UseVisualStyleBackColor = False
        '
        'cmdServicios
        '
        Me.cmdServicios.BackColor = System.Drawing.Color.White
        Me.cmdServicios.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdServicios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdServicios.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdServicios.ForeColor = System.Drawing.Color.Black
        Me.cmdServicios.Image = CType(resources.GetObject("cmdServicios.Image"), System.Drawing.Image)
        Me.cmdServicios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdServicios.Location = New System.Drawing.Point(500, 20)
        Me.cmdServicios.Name = "cmdServicios"
        Me.cmdServicios.Size = New System.Drawing.Size(220, 60)
        Me.cmdServicios.TabIndex = 2
        Me.cmdServicios.Text = ""
        Me.cmdServicios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdServicios.UseVisualStyleBackColor = False
        '
        'cmdProveedores
        '
        Me.cmdProveedores.BackColor = System.Drawing.Color.White
        Me.cmdProveedores.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProveedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProveedores.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProveedores.ForeColor = System.Drawing.Color.Black
        Me.cmdProveedores.Image = CType(resources.GetObject("cmdProveedores.Image"), System.Drawing.Image)
        Me.cmdProveedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProveedores.Location = New System.Drawing.Point(260, 20)
        Me.cmdProveedores.Name = "cmdProveedores"
        Me.cmdProveedores.Size = New System.Drawing.Size(220, 60)
        Me.cmdProveedores.TabIndex = 1
        Me.cmdProveedores.Text = ""
        Me.cmdProveedores.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdProveedores.UseVisualStyleBackColor = False
        '
        'cmdProductos
        '
        Me.cmdProductos.BackColor = System.Drawing.Color.White
        Me.cmdProductos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductos.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductos.ForeColor = System.Drawing.Color.Black
        Me.cmdProductos.Image = CType(resources.GetObject("cmdProductos.Image"), System.Drawing.Image)
        Me.cmdProductos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductos.Location = New System.Drawing.Point(20, 20)
        Me.cmdProductos.Name = "cmdProductos"
        Me.cmdProductos.Size = New System.Drawing.Size(220, 60)
        Me.cmdProductos.TabIndex = 0
        Me.cmdProductos.Text = ""
        Me.cmdProductos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdProductos.UseVisualStyleBackColor = False
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 681)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 720)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.frTipoProducto.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelGrati.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdClientes As System.Windows.Forms.Button
    Friend WithEvents cmdServicios As System.Windows.Forms.Button
    Friend WithEvents cmdProveedores As System.Windows.Forms.Button
    Friend WithEvents cmdProductos As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdEmpleados As System.Windows.Forms.Button
    Friend WithEvents cmdSecciones As System.Windows.Forms.Button
    Friend WithEvents Bandera As System.Windows.Forms.PictureBox
    Friend WithEvents cmdFPago As System.Windows.Forms.Button
    Friend WithEvents cmdBancos As System.Windows.Forms.Button
    Friend WithEvents cmdCambioPrecios As System.Windows.Forms.Button
    Friend WithEvents cmdTarifas As System.Windows.Forms.Button
    Friend WithEvents cmdPaises As System.Windows.Forms.Button
    Friend WithEvents cmdZonas As System.Windows.Forms.Button
    Friend WithEvents cmdTipodeCliente As System.Windows.Forms.Button
    Friend WithEvents PanelGrati As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdSubSecciones As System.Windows.Forms.Button
    Friend WithEvents cmdAgenciaTransportes As System.Windows.Forms.Button
    Friend WithEvents frTipoProducto As System.Windows.Forms.Panel
    Friend WithEvents cmdProductoElaborado As System.Windows.Forms.Button
    Friend WithEvents cmdProductoGenerico As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdRecargoEquiv As System.Windows.Forms.Button
End Class
