<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrincipalSolverDR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipalSolverDR))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.frTipoProducto = New System.Windows.Forms.Panel()
        Me.cmdProductoElaborado = New System.Windows.Forms.Button()
        Me.cmdProductoGenerico = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fr_SeparacionH3 = New System.Windows.Forms.Panel()
        Me.fr_SeparacionH2 = New System.Windows.Forms.Panel()
        Me.fr_SeparacionV = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_Telefonos = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdRecargoEquiv = New System.Windows.Forms.Button()
        Me.cmdAgenciaTransportes = New System.Windows.Forms.Button()
        Me.cmdSubSecciones = New System.Windows.Forms.Button()
        Me.cmdPaises = New System.Windows.Forms.Button()
        Me.cmdZonas = New System.Windows.Forms.Button()
        Me.cmdTipodeCliente = New System.Windows.Forms.Button()
        Me.cmdTarifas = New System.Windows.Forms.Button()
        Me.cmdCambioPrecios = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdBancos = New System.Windows.Forms.Button()
        Me.cmdFPago = New System.Windows.Forms.Button()
        Me.cmdSecciones = New System.Windows.Forms.Button()
        Me.cmdEmpleados = New System.Windows.Forms.Button()
        Me.cmdClientes = New System.Windows.Forms.Button()
        Me.cmdServicios = New System.Windows.Forms.Button()
        Me.cmdProveedores = New System.Windows.Forms.Button()
        Me.cmdProductos = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Bandera = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.frTipoProducto.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mantenimiento"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Bandera)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(866, 196)
        Me.Panel1.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Panel3.Controls.Add(Me.frTipoProducto)
        Me.Panel3.Controls.Add(Me.fr_SeparacionH3)
        Me.Panel3.Controls.Add(Me.fr_SeparacionH2)
        Me.Panel3.Controls.Add(Me.fr_SeparacionV)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Location = New System.Drawing.Point(11, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(844, 145)
        Me.Panel3.TabIndex = 11
        '
        'frTipoProducto
        '
        Me.frTipoProducto.Controls.Add(Me.cmdProductoElaborado)
        Me.frTipoProducto.Controls.Add(Me.cmdProductoGenerico)
        Me.frTipoProducto.Controls.Add(Me.Label10)
        Me.frTipoProducto.Location = New System.Drawing.Point(387, 3)
        Me.frTipoProducto.Name = "frTipoProducto"
        Me.frTipoProducto.Size = New System.Drawing.Size(257, 134)
        Me.frTipoProducto.TabIndex = 17
        Me.frTipoProducto.Visible = False
        '
        'cmdProductoElaborado
        '
        Me.cmdProductoElaborado.BackColor = System.Drawing.Color.White
        Me.cmdProductoElaborado.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductoElaborado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductoElaborado.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductoElaborado.ForeColor = System.Drawing.Color.Black
        Me.cmdProductoElaborado.Image = CType(resources.GetObject("cmdProductoElaborado.Image"), System.Drawing.Image)
        Me.cmdProductoElaborado.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductoElaborado.Location = New System.Drawing.Point(3, 64)
        Me.cmdProductoElaborado.Name = "cmdProductoElaborado"
        Me.cmdProductoElaborado.Size = New System.Drawing.Size(251, 49)
        Me.cmdProductoElaborado.TabIndex = 4
        Me.cmdProductoElaborado.Text = "Producto Elaborado"
        Me.cmdProductoElaborado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductoElaborado.UseVisualStyleBackColor = True
        '
        'cmdProductoGenerico
        '
        Me.cmdProductoGenerico.BackColor = System.Drawing.Color.White
        Me.cmdProductoGenerico.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductoGenerico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductoGenerico.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductoGenerico.ForeColor = System.Drawing.Color.Black
        Me.cmdProductoGenerico.Image = CType(resources.GetObject("cmdProductoGenerico.Image"), System.Drawing.Image)
        Me.cmdProductoGenerico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductoGenerico.Location = New System.Drawing.Point(3, 19)
        Me.cmdProductoGenerico.Name = "cmdProductoGenerico"
        Me.cmdProductoGenerico.Size = New System.Drawing.Size(251, 46)
        Me.cmdProductoGenerico.TabIndex = 3
        Me.cmdProductoGenerico.Text = "Producto Genérico"
        Me.cmdProductoGenerico.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductoGenerico.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(24, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(201, 20)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "TIPO PRODUCTO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fr_SeparacionH3
        '
        Me.fr_SeparacionH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.fr_SeparacionH3.Location = New System.Drawing.Point(2, 72)
        Me.fr_SeparacionH3.Name = "fr_SeparacionH3"
        Me.fr_SeparacionH3.Size = New System.Drawing.Size(840, 1)
        Me.fr_SeparacionH3.TabIndex = 16
        '
        'fr_SeparacionH2
        '
        Me.fr_SeparacionH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.fr_SeparacionH2.Location = New System.Drawing.Point(2, 16)
        Me.fr_SeparacionH2.Name = "fr_SeparacionH2"
        Me.fr_SeparacionH2.Size = New System.Drawing.Size(840, 1)
        Me.fr_SeparacionH2.TabIndex = 15
        '
        'fr_SeparacionV
        '
        Me.fr_SeparacionV.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.fr_SeparacionV.Location = New System.Drawing.Point(363, 16)
        Me.fr_SeparacionV.Name = "fr_SeparacionV"
        Me.fr_SeparacionV.Size = New System.Drawing.Size(1, 56)
        Me.fr_SeparacionV.TabIndex = 14
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Location = New System.Drawing.Point(8, 23)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(347, 41)
        Me.Panel2.TabIndex = 13
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.picLogo)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.lbl_Telefonos)
        Me.Panel5.Location = New System.Drawing.Point(4, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(340, 32)
        Me.Panel5.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(2, -2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picLogo.Location = New System.Drawing.Point(10, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(20, 32)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 8
        Me.picLogo.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(36, -3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 18)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Consultar Clientes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(36, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Teléfonos: 600000000 - 600000001"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Telefonos
        '
        Me.lbl_Telefonos.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.lbl_Telefonos.ForeColor = System.Drawing.Color.Black
        Me.lbl_Telefonos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Telefonos.Location = New System.Drawing.Point(145, -1)
        Me.lbl_Telefonos.Name = "lbl_Telefonos"
        Me.lbl_Telefonos.Size = New System.Drawing.Size(139, 18)
        Me.lbl_Telefonos.TabIndex = 0
        Me.lbl_Telefonos.Text = "-"
        Me.lbl_Telefonos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmdRecargoEquiv)
        Me.Panel4.Controls.Add(Me.cmdAgenciaTransportes)
        Me.Panel4.Controls.Add(Me.cmdSubSecciones)
        Me.Panel4.Controls.Add(Me.cmdPaises)
        Me.Panel4.Controls.Add(Me.cmdZonas)
        Me.Panel4.Controls.Add(Me.cmdTipodeCliente)
        Me.Panel4.Controls.Add(Me.cmdTarifas)
        Me.Panel4.Controls.Add(Me.cmdCambioPrecios)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.cmdBancos)
        Me.Panel4.Controls.Add(Me.cmdFPago)
        Me.Panel4.Controls.Add(Me.cmdSecciones)
        Me.Panel4.Controls.Add(Me.cmdEmpleados)
        Me.Panel4.Controls.Add(Me.cmdClientes)
        Me.Panel4.Controls.Add(Me.cmdServicios)
        Me.Panel4.Controls.Add(Me.cmdProveedores)
        Me.Panel4.Controls.Add(Me.cmdProductos)
        Me.Panel4.Location = New System.Drawing.Point(8, 76)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(828, 56)
        Me.Panel4.TabIndex = 12
        '
        'cmdRecargoEquiv
        '
        Me.cmdRecargoEquiv.BackColor = System.Drawing.Color.White
        Me.cmdRecargoEquiv.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRecargoEquiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRecargoEquiv.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRecargoEquiv.ForeColor = System.Drawing.Color.Black
        Me.cmdRecargoEquiv.Image = CType(resources.GetObject("cmdRecargoEquiv.Image"), System.Drawing.Image)
        Me.cmdRecargoEquiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRecargoEquiv.Location = New System.Drawing.Point(466, 2)
        Me.cmdRecargoEquiv.Name = "cmdRecargoEquiv"
        Me.cmdRecargoEquiv.Size = New System.Drawing.Size(173, 53)
        Me.cmdRecargoEquiv.TabIndex = 43
        Me.cmdRecargoEquiv.Text = "Recargo Equiv"
        Me.cmdRecargoEquiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRecargoEquiv.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdRecargoEquiv.UseVisualStyleBackColor = True
        '
        'cmdAgenciaTransportes
        '
        Me.cmdAgenciaTransportes.BackColor = System.Drawing.Color.White
        Me.cmdAgenciaTransportes.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdAgenciaTransportes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAgenciaTransportes.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgenciaTransportes.ForeColor = System.Drawing.Color.Black
        Me.cmdAgenciaTransportes.Image = CType(resources.GetObject("cmdAgenciaTransportes.Image"), System.Drawing.Image)
        Me.cmdAgenciaTransportes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgenciaTransportes.Location = New System.Drawing.Point(580, 2)
        Me.cmdAgenciaTransportes.Name = "cmdAgenciaTransportes"
        Me.cmdAgenciaTransportes.Size = New System.Drawing.Size(173, 53)
        Me.cmdAgenciaTransportes.TabIndex = 42
        Me.cmdAgenciaTransportes.Text = "Par. Internet"
        Me.cmdAgenciaTransportes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgenciaTransportes.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdAgenciaTransportes.UseVisualStyleBackColor = True
        Me.cmdAgenciaTransportes.Visible = False
        '
        'cmdSubSecciones
        '
        Me.cmdSubSecciones.BackColor = System.Drawing.Color.White
        Me.cmdSubSecciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdSubSecciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSubSecciones.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubSecciones.ForeColor = System.Drawing.Color.Black
        Me.cmdSubSecciones.Image = CType(resources.GetObject("cmdSubSecciones.Image"), System.Drawing.Image)
        Me.cmdSubSecciones.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubSecciones.Location = New System.Drawing.Point(695, 2)
        Me.cmdSubSecciones.Name = "cmdSubSecciones"
        Me.cmdSubSecciones.Size = New System.Drawing.Size(130, 53)
        Me.cmdSubSecciones.TabIndex = 41
        Me.cmdSubSecciones.Text = "Sub Sec"
        Me.cmdSubSecciones.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubSecciones.UseVisualStyleBackColor = True
        '
        'cmdPaises
        '
        Me.cmdPaises.BackColor = System.Drawing.Color.White
        Me.cmdPaises.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdPaises.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPaises.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPaises.ForeColor = System.Drawing.Color.Black
        Me.cmdPaises.Image = CType(resources.GetObject("cmdPaises.Image"), System.Drawing.Image)
        Me.cmdPaises.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPaises.Location = New System.Drawing.Point(597, 51)
        Me.cmdPaises.Name = "cmdPaises"
        Me.cmdPaises.Size = New System.Drawing.Size(137, 36)
        Me.cmdPaises.TabIndex = 40
        Me.cmdPaises.Text = "Países"
        Me.cmdPaises.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPaises.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdPaises.UseVisualStyleBackColor = True
        '
        'cmdZonas
        '
        Me.cmdZonas.BackColor = System.Drawing.Color.White
        Me.cmdZonas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdZonas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZonas.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZonas.ForeColor = System.Drawing.Color.Black
        Me.cmdZonas.Image = CType(resources.GetObject("cmdZonas.Image"), System.Drawing.Image)
        Me.cmdZonas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZonas.Location = New System.Drawing.Point(733, 51)
        Me.cmdZonas.Name = "cmdZonas"
        Me.cmdZonas.Size = New System.Drawing.Size(92, 36)
        Me.cmdZonas.TabIndex = 39
        Me.cmdZonas.Text = "Zonas"
        Me.cmdZonas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZonas.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdZonas.UseVisualStyleBackColor = True
        '
        'cmdTipodeCliente
        '
        Me.cmdTipodeCliente.BackColor = System.Drawing.Color.White
        Me.cmdTipodeCliente.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdTipodeCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTipodeCliente.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTipodeCliente.ForeColor = System.Drawing.Color.Black
        Me.cmdTipodeCliente.Image = CType(resources.GetObject("cmdTipodeCliente.Image"), System.Drawing.Image)
        Me.cmdTipodeCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTipodeCliente.Location = New System.Drawing.Point(9, 51)
        Me.cmdTipodeCliente.Name = "cmdTipodeCliente"
        Me.cmdTipodeCliente.Size = New System.Drawing.Size(178, 36)
        Me.cmdTipodeCliente.TabIndex = 38
        Me.cmdTipodeCliente.Text = "Tipo de Cliente"
        Me.cmdTipodeCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTipodeCliente.UseVisualStyleBackColor = True
        '
        'cmdTarifas
        '
        Me.cmdTarifas.BackColor = System.Drawing.Color.White
        Me.cmdTarifas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdTarifas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTarifas.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTarifas.ForeColor = System.Drawing.Color.Black
        Me.cmdTarifas.Image = CType(resources.GetObject("cmdTarifas.Image"), System.Drawing.Image)
        Me.cmdTarifas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTarifas.Location = New System.Drawing.Point(35, 4)
        Me.cmdTarifas.Name = "cmdTarifas"
        Me.cmdTarifas.Size = New System.Drawing.Size(152, 45)
        Me.cmdTarifas.TabIndex = 37
        Me.cmdTarifas.Text = "Tarifas"
        Me.cmdTarifas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTarifas.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdTarifas.UseVisualStyleBackColor = True
        '
        'cmdCambioPrecios
        '
        Me.cmdCambioPrecios.BackColor = System.Drawing.Color.White
        Me.cmdCambioPrecios.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdCambioPrecios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCambioPrecios.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCambioPrecios.ForeColor = System.Drawing.Color.Black
        Me.cmdCambioPrecios.Image = CType(resources.GetObject("cmdCambioPrecios.Image"), System.Drawing.Image)
        Me.cmdCambioPrecios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCambioPrecios.Location = New System.Drawing.Point(188, 4)
        Me.cmdCambioPrecios.Name = "cmdCambioPrecios"
        Me.cmdCambioPrecios.Size = New System.Drawing.Size(270, 45)
        Me.cmdCambioPrecios.TabIndex = 36
        Me.cmdCambioPrecios.Text = "Cambio de Precios"
        Me.cmdCambioPrecios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCambioPrecios.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdCambioPrecios.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(33, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "MATRICES"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdBancos
        '
        Me.cmdBancos.BackColor = System.Drawing.Color.White
        Me.cmdBancos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBancos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBancos.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBancos.ForeColor = System.Drawing.Color.Black
        Me.cmdBancos.Image = CType(resources.GetObject("cmdBancos.Image"), System.Drawing.Image)
        Me.cmdBancos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBancos.Location = New System.Drawing.Point(466, 51)
        Me.cmdBancos.Name = "cmdBancos"
        Me.cmdBancos.Size = New System.Drawing.Size(125, 36)
        Me.cmdBancos.TabIndex = 30
        Me.cmdBancos.Text = "Bancos"
        Me.cmdBancos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBancos.UseVisualStyleBackColor = True
        '
        'cmdFPago
        '
        Me.cmdFPago.BackColor = System.Drawing.Color.White
        Me.cmdFPago.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdFPago.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFPago.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFPago.ForeColor = System.Drawing.Color.Black
        Me.cmdFPago.Image = CType(resources.GetObject("cmdFPago.Image"), System.Drawing.Image)
        Me.cmdFPago.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFPago.Location = New System.Drawing.Point(6, 2)
        Me.cmdFPago.Name = "cmdFPago"
        Me.cmdFPago.Size = New System.Drawing.Size(148, 45)
        Me.cmdFPago.TabIndex = 29
        Me.cmdFPago.Text = "F. de Pago"
        Me.cmdFPago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFPago.UseVisualStyleBackColor = True
        '
        'cmdSecciones
        '
        Me.cmdSecciones.BackColor = System.Drawing.Color.White
        Me.cmdSecciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdSecciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSecciones.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSecciones.ForeColor = System.Drawing.Color.Black
        Me.cmdSecciones.Image = CType(resources.GetObject("cmdSecciones.Image"), System.Drawing.Image)
        Me.cmdSecciones.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSecciones.Location = New System.Drawing.Point(174, 76)
        Me.cmdSecciones.Name = "cmdSecciones"
        Me.cmdSecciones.Size = New System.Drawing.Size(117, 29)
        Me.cmdSecciones.TabIndex = 26
        Me.cmdSecciones.Text = "Secciones"
        Me.cmdSecciones.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSecciones.UseVisualStyleBackColor = True
        '
        'cmdEmpleados
        '
        Me.cmdEmpleados.BackColor = System.Drawing.Color.White
        Me.cmdEmpleados.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEmpleados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpleados.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmpleados.ForeColor = System.Drawing.Color.Black
        Me.cmdEmpleados.Image = CType(resources.GetObject("cmdEmpleados.Image"), System.Drawing.Image)
        Me.cmdEmpleados.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEmpleados.Location = New System.Drawing.Point(296, 76)
        Me.cmdEmpleados.Name = "cmdEmpleados"
        Me.cmdEmpleados.Size = New System.Drawing.Size(134, 29)
        Me.cmdEmpleados.TabIndex = 25
        Me.cmdEmpleados.Text = "Empleados"
        Me.cmdEmpleados.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEmpleados.UseVisualStyleBackColor = True
        Me.cmdEmpleados.Visible = False
        '
        'cmdClientes
        '
        Me.cmdClientes.BackColor = System.Drawing.Color.White
        Me.cmdClientes.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdClientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClientes.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClientes.ForeColor = System.Drawing.Color.Black
        Me.cmdClientes.Image = CType(resources.GetObject("cmdClientes.Image"), System.Drawing.Image)
        Me.cmdClientes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClientes.Location = New System.Drawing.Point(375, 2)
        Me.cmdClientes.Name = "cmdClientes"
        Me.cmdClientes.Size = New System.Drawing.Size(91, 53)
        Me.cmdClientes.TabIndex = 27
        Me.cmdClientes.Text = "Clientes"
        Me.cmdClientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClientes.UseVisualStyleBackColor = True
        '
        'cmdServicios
        '
        Me.cmdServicios.BackColor = System.Drawing.Color.White
        Me.cmdServicios.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdServicios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdServicios.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdServicios.ForeColor = System.Drawing.Color.Black
        Me.cmdServicios.Image = CType(resources.GetObject("cmdServicios.Image"), System.Drawing.Image)
        Me.cmdServicios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdServicios.Location = New System.Drawing.Point(150, 2)
        Me.cmdServicios.Name = "cmdServicios"
        Me.cmdServicios.Size = New System.Drawing.Size(178, 53)
        Me.cmdServicios.TabIndex = 35
        Me.cmdServicios.Text = "Servicios"
        Me.cmdServicios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdServicios.UseVisualStyleBackColor = True
        '
        'cmdProveedores
        '
        Me.cmdProveedores.BackColor = System.Drawing.Color.White
        Me.cmdProveedores.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProveedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProveedores.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProveedores.ForeColor = System.Drawing.Color.Black
        Me.cmdProveedores.Image = CType(resources.GetObject("cmdProveedores.Image"), System.Drawing.Image)
        Me.cmdProveedores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProveedores.Location = New System.Drawing.Point(154, 59)
        Me.cmdProveedores.Name = "cmdProveedores"
        Me.cmdProveedores.Size = New System.Drawing.Size(137, 46)
        Me.cmdProveedores.TabIndex = 28
        Me.cmdProveedores.Text = "Proveedores"
        Me.cmdProveedores.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProveedores.UseVisualStyleBackColor = True
        Me.cmdProveedores.Visible = False
        '
        'cmdProductos
        '
        Me.cmdProductos.BackColor = System.Drawing.Color.White
        Me.cmdProductos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductos.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductos.ForeColor = System.Drawing.Color.Black
        Me.cmdProductos.Image = CType(resources.GetObject("cmdProductos.Image"), System.Drawing.Image)
        Me.cmdProductos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductos.Location = New System.Drawing.Point(1095, 1)
        Me.cmdProductos.Name = "cmdProductos"
        Me.cmdProductos.Size = New System.Drawing.Size(227, 49)
        Me.cmdProductos.TabIndex = 23
        Me.cmdProductos.Text = "Productos"
        Me.cmdProductos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProductos.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(1, 37)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(173, 43)
        Me.Button15.TabIndex = 32
        Me.Button15.Text = "Avisos"
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Bandera
        '
        Me.Bandera.Image = CType(resources.GetObject("Bandera.Image"), System.Drawing.Image)
        Me.Bandera.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bandera.Location = New System.Drawing.Point(17, 3)
        Me.Bandera.Name = "Bandera"
        Me.Bandera.Size = New System.Drawing.Size(83, 33)
        Me.Bandera.TabIndex = 13
        Me.Bandera.TabStop = False
        '
        'frmPrincipalSolverDR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(878, 214)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmPrincipalSolverDR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.frTipoProducto.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents frTipoProducto As Panel
    Friend WithEvents cmdProductoElaborado As Button
    Friend WithEvents cmdProductoGenerico As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents fr_SeparacionH3 As Panel
    Friend WithEvents fr_SeparacionH2 As Panel
    Friend WithEvents fr_SeparacionV As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lbl_Telefonos As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents cmdRecargoEquiv As Button
    Friend WithEvents cmdAgenciaTransportes As Button
    Friend WithEvents cmdSubSecciones As Button
    Friend WithEvents cmdPaises As Button
    Friend WithEvents cmdZonas As Button
    Friend WithEvents cmdTipodeCliente As Button
    Friend WithEvents cmdTarifas As Button
    Friend WithEvents cmdCambioPrecios As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents cmdBancos As Button
    Friend WithEvents cmdFPago As Button
    Friend WithEvents cmdSecciones As Button
    Friend WithEvents cmdEmpleados As Button
    Friend WithEvents cmdClientes As Button
    Friend WithEvents cmdServicios As Button
    Friend WithEvents cmdProveedores As Button
    Friend WithEvents cmdProductos As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Bandera As PictureBox
End Class
