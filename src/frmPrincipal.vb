''' <summary>
''' Maintenance menu form: each button opens one master-data window through that window's shared
''' Instance accessor, passing along the same connection, utilities object and employee permissions
''' this form holds. Before opening, most handlers call CheckPermisos with the clicked button's Tag,
''' and nothing opens when the employee's restriction list contains that module. The database name
''' is computed once in the constructor, and Load uses it to decide which panels, labels and buttons
''' appear, while the products and clients handlers test the connection string to choose between
''' form variants. The menu is kept as a single instance in a shared field that Instance fills or
''' activates and FormClosing clears.
''' </summary>
Public Class frmPrincipal

    ''' <summary>
    ''' Connection shared with every child window; both constructors assign it before calling
    ''' obtenerNombreBD, which reads bd.conexion.
    ''' </summary>
    Private bd As ConexionBD.ConexionBD
    ''' <summary>
    ''' May be Nothing (the parameterless constructor never sets it); then CargarPermisos loads
    ''' nothing and CheckPermisos lets every module open.
    ''' </summary>
    Private _empAcceso As PermisosEmpleado.PermisosEmpleado
    Private _ut As Utilidades.Utilidades1
    ''' <summary>
    ''' Only the three-argument constructor creates this, so Load must check it for Nothing before
    ''' taking the bar colour.
    ''' </summary>
    Private _colores As Redimensionar.Colorear
    ''' <summary>
    ''' Upper-cased name from obtenerNombreBD; Load tests it with Contains, and
    ''' obtenerNombreComercial matches it exactly.
    ''' </summary>
    Private _NomBaseDatos As String
    Private _tipoDocumento As String = ""
    Private Shared InstanciaPrincipal As frmPrincipal

    Public Sub New(ByVal _bd As ConexionBD.ConexionBD,
                   ByVal _ut As Utilidades.Utilidades1,
                   _empAcceso As PermisosEmpleado.PermisosEmpleado)
        ' Collaborators are stored first because obtenerNombreBD and CargarPermisos below read bd
        ' and _empAcceso.
        bd = _bd : Me._ut = _ut : Me._empAcceso = _empAcceso
        InitializeComponent()
        _NomBaseDatos = obtenerNombreBD()
        Dim _Redim As New Redimensionar.Redimensionar
        ' Scales the form and its controls from the designed size to the primary screen's working
        ' area, so it runs after InitializeComponent has created them.
        _Redim.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)
        _colores = New Redimensionar.Colorear(bd.conexion, _ut.disco_num, _ut.proc)
        _colores.ColorearFormulario(Me)
        Me.CargarPermisos()
    End Sub
    Public Sub New()

        ' Standalone path: opens its own connection and builds its own utilities; no employee and
        ' no colour object are set, so every permission check passes and Load keeps the designer
        ' back colour.
        bd = ConexionBD.ConexionBD.AbrirConexion()
        _ut = New Utilidades.Utilidades1(bd.conexion, "CLAVE_PLACEHOLDER_1", "CLAVE_PLACEHOLDER_2", "CLAVE_PLACEHOLDER_3", Application.StartupPath)

        InitializeComponent()
        _NomBaseDatos = obtenerNombreBD()
        Dim _Redim As New Redimensionar.Redimensionar
        _Redim.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width,
                             Screen.PrimaryScreen.WorkingArea.Height)
        Me.CargarPermisos()
    End Sub

    ''' <summary>
    ''' Loads the employee's restrictions; with no employee there is nothing to load.
    ''' </summary>
    Private Sub CargarPermisos()
        If _empAcceso IsNot Nothing Then _empAcceso.ObtenerListaRestricciones(bd)
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
    End Sub


    Private Sub Label1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label1.Paint
        ' Sender is late-bound here; the label's back colour is forced to transparent on every
        ' repaint.
        sender.BackColor = Color.Transparent
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' When the product-type chooser is open, the exit button only hides it, so a second click
        ' is needed to close the menu.
        If frTipoProducto.Visible Then
            frTipoProducto.Visible = False
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clearing the shared field makes the next Instance call build a new form instead of
        ' activating a closed one.
        InstanciaPrincipal = Nothing
    End Sub

    Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _colores IsNot Nothing Then
            Me.BackColor = _colores.ObtenerColor_Barras
        End If

        ' A name containing both GRAT and TRANS runs both blocks; Label9 then gets the same
        ' commercial name either way.
        If _NomBaseDatos.Contains("GRAT") Then
            PanelGrati.Location = Panel5.Location
            Panel5.Visible = False
            PanelGrati.Visible = True
            ' For names not listed in obtenerNombreComercial this sets the label to an empty
            ' string.
            Label9.Text = obtenerNombreComercial()
        End If

        If _NomBaseDatos.Contains("TRANS") Then
            cmdAgenciaTransportes.Visible = True
            Label6.Text = obtenerNombreComercial()
            Label9.Text = obtenerNombreComercial()
        End If

        'Tipo de producto Elaborado o Generico.
        frTipoProducto.Visible = False
        ' The chooser starts hidden; it takes Panel4's position and size so that, once
        ' cmdProductos shows it, it covers the button grid completely.
        frTipoProducto.Location = Panel4.Location
        frTipoProducto.Size = Panel4.Size


        ' Only a value of at least 20 characters can match; the lower-case target is exactly 20
        ' characters, so the comparison ignores case but not extra spaces.
        If _tipoDocumento.Length >= 20 Then
            'R.Eq
            If _tipoDocumento.ToLower() = "maestro de productos" Then
                Me.cmdRecargoEquiv.Visible = True
            End If
        End If
    End Sub

    Public Function obtenerNombreComercial() As String
        Dim _nombre As String = ""

        ' Exact match on the whole upper-cased name; e.g. a database named transalma selects the
        ' TRANSALMA case, while any unlisted name falls through and returns an empty string.
        Select Case UCase(_NomBaseDatos)
            Case "LORVORA"
                _nombre = "GrupoTorvatia 1.0"
            Case "LORVORADALLALIN"
                _nombre = "NerGu"
            Case "LORVORACYRARARODO"
                _nombre = "CYR Vallevex Syvevia"
            Case "TRANS"
                _nombre = "Trans"
            Case "TRANSDALLALIN"
                _nombre = "TrGu"
            Case "TRANSALMA"
                _nombre = "TrRo"
            Case "TRANSIXTETIA"
                _nombre = "Bellavan Fruit"
            Case "TRANSPETRA"
                _nombre = "Tordaria Fruit"
            Case "TRANSMELMETO"
                _nombre = "AbrEx"
        End Select
        Return _nombre
    End Function

    Private Sub cmdProducts_Click(sender As Object, e As EventArgs) Handles cmdProductos.Click
        ' The button's Tag is passed late-bound as the module name that CheckPermisos looks up.
        If CheckPermisos(sender.Tag) Then
            ' Tests the whole connection string, so TRANS anywhere in it (server, path or name)
            ' opens the generic products list directly instead of showing the chooser.
            If UCase(bd.conexion.ConnectionString).Contains("TRANS") Then
                Dim F As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, _ut, _empAcceso, False, False)
                F.Show()
            Else
                'ABRIR VENTANA PARA QUE SELECCIONE LOS DOS TIPOS DE PRODUCTOS.
                'ELABORADOS Y GENERICOS.
                frTipoProducto.Visible = True
            End If
        End If
    End Sub

    Private Sub cmdServicios_Click(sender As Object, e As EventArgs) Handles cmdServicios.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Servicios.frmPrincipal = Servicios.frmPrincipal.Instance(bd, _ut, False)
            F.Show()
        End If
    End Sub

    Private Sub cmdProveedores_Click(sender As Object, e As EventArgs) Handles cmdProveedores.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Proveedores.frmPrincipal = Proveedores.frmPrincipal.Instance(bd, _ut, _empAcceso, False)
            F.Show()
        End If
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint
    End Sub

    Private Sub cmdEmpleados_Click(sender As Object, e As EventArgs) Handles cmdEmpleados.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Empleados.frmPrincipal = Empleados.frmPrincipal.Instance(bd, _ut, False)
            F.Show()
        End If
    End Sub

    Private Sub cmdSecciones_Click(sender As Object, e As EventArgs) Handles cmdSecciones.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Secciones.frmPrincipal = Secciones.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when there is no employee or no loaded list; otherwise it builds a permission
    ''' from "Mantenimiento", this form's Name and the module, and a match in the restriction list
    ''' shows the denial dialog modally, disposes it and returns False.
    ''' </summary>
    Private Function CheckPermisos(ByVal vbModule As String) As Boolean
        Dim bResul As Boolean = True
        If _empAcceso Is Nothing Then Return bResul
        If _empAcceso.ListaRestricciones Is Nothing Then Return bResul
        ' PERMISOS COMPROBACION
        Dim vbPermiso As New PermisosEmpleado.Permisos("Mantenimiento", Me.Name, vbModule)
        If _empAcceso.ListaRestricciones.Contains(vbPermiso) Then
            Dim f As New Avisos.frmPermisoDenegado(False)
            f.ShowDialog()
            f.Dispose()
            bResul = False
        End If
        Return bResul
    End Function

    Private Sub cmdClientes_Click(sender As Object, e As EventArgs) Handles cmdClientes.Click
        If CheckPermisos(sender.Tag) Then
            If UCase(bd.conexion.ConnectionString).Contains("TRANS") Then
                Dim F As ClientesDR.frmClientes = ClientesDR.frmClientes.Instance(bd, _ut, _empAcceso, False, 0, "")
                F.Show()
            Else
                Dim F As Clientes.frmClientes = Clientes.frmClientes.Instance(bd, _ut, _empAcceso, False, 0, "")
                F.Show()
            End If
        End If
    End Sub

    Private Sub cmdFPago_Click(sender As Object, e As EventArgs) Handles cmdFPago.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As FormasPago.frmPrincipal = FormasPago.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub

    Private Sub cmdCambioPrecios_Click(sender As Object, e As EventArgs) Handles cmdCambioPrecios.Click
        ' The licence check runs before the permission check, so an expired licence shows the
        ' notice, modeless, even to a permitted user and never opens the window.
        If _ut.ObtenerTipoLic() = Utilidades.Utilidades1.LIC_CADUCADA Then
            Dim F As New Avisos.frmModCaducado
            F.Show()
            Exit Sub
        End If
        If CheckPermisos(sender.Tag) Then
            Dim F As CambioPrecios.frmCambioPrecios = CambioPrecios.frmCambioPrecios.Instance(bd, _ut)
            F.Show()
        End If
    End Sub
    Private Sub cmdTarifas_Click(sender As Object, e As EventArgs) Handles cmdTarifas.Click
        If _ut.ObtenerTipoLic() = Utilidades.Utilidades1.LIC_CADUCADA Then
            Dim F As New Avisos.frmModCaducado
            F.Show()
            Exit Sub
        End If
        If CheckPermisos(sender.Tag) Then
            Dim F As Tarifas.frmPrincipal = Tarifas.frmPrincipal.Instance(bd, _ut, _empAcceso)
            F.Show()
        End If
    End Sub
    Private Sub cmdBancos_Click(sender As Object, e As EventArgs) Handles cmdBancos.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Bancos.frmPrincipal = Bancos.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub
    Private Sub cmdTipodeCliente_Click(sender As Object, e As EventArgs) Handles cmdTipodeCliente.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As TipoCliente.frmPrincipal = TipoCliente.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub
    Private Sub cmdZonas_Click(sender As Object, e As EventArgs) Handles cmdZonas.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Zonas.frmPrincipal = Zonas.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub
    Private Sub cmdPaises_Click(sender As Object, e As EventArgs) Handles cmdPaises.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As Paises.frmPrincipal = Paises.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub

    Private Sub cmdSubSecciones_Click(sender As Object, e As EventArgs) Handles cmdSubSecciones.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As SubSecciones.frmPrincipal = SubSecciones.frmPrincipal.Instance(bd, _ut)
            F.Show()
        End If
    End Sub
    Private Sub cmdAgenciaTransportes_Click(sender As Object, e As EventArgs) Handles cmdAgenciaTransportes.Click
        If CheckPermisos(sender.Tag) Then
            Dim F As AgenciaTransportes.frmPrincipal = AgenciaTransportes.frmPrincipal.Instance(bd, _ut, _empAcceso, False)
            F.Show()
        End If
    End Sub

    ''' <summary>
    ''' Only the first call uses the arguments to build the form; later calls ignore them, bring the
    ''' existing form to the front and return it, and the caller still has to Show it.
    ''' </summary>
    Public Shared ReadOnly Property Instance(ByVal _bd As ConexionBD.ConexionBD,
                   ByVal _ut As Utilidades.Utilidades1,
                   _empAcceso As PermisosEmpleado.PermisosEmpleado) As frmPrincipal
        Get
            If InstanciaPrincipal Is Nothing Then
                InstanciaPrincipal = New frmPrincipal(_bd, _ut, _empAcceso)
            Else
                InstanciaPrincipal.Activate()
            End If
            Return InstanciaPrincipal
        End Get
    End Property


    Public Function obtenerNombreBD() As String
        Dim _nombre As String = ""
        ' Takes the DataSource file name and keeps the part before the first underscore, e.g.
        ' C:\datos\trans_alma.fdb gives trans, returned as TRANS; a name without underscores is
        ' kept whole.
        _nombre = Split(System.IO.Path.GetFileName(bd.conexion.DataSource), "_")(0)
        ' For connection strings containing either name, in any case, the connection's Database
        ' property replaces the file-derived name.
        If LCase(bd.conexion.ConnectionString).Contains("lorvora") Or LCase(bd.conexion.ConnectionString).Contains("transcymenixrodo") Then
            _nombre = bd.conexion.Database
        End If
        Return UCase(_nombre)
    End Function

    ''' <summary>
    ''' Reached only through the chooser that cmdProductos shows after its permission check; the
    ''' last argument True opens the elaborated-products list.
    ''' </summary>
    Private Sub cmdProductoElaborado_Click(sender As Object, e As EventArgs) Handles cmdProductoElaborado.Click
        Dim F As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, _ut, _empAcceso, False, True)
        F.Show()
    End Sub

    Private Sub cmdProductoGenerico_Click(sender As Object, e As EventArgs) Handles cmdProductoGenerico.Click
        ' Same call as the TRANS branch of cmdProductos, with the last argument False for generic
        ' products.
        Dim F As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, _ut, _empAcceso, False, False)
        F.Show()
    End Sub

    'R.Eq
    Private Sub cmdRecargoEquiv_Click(sender As Object, e As EventArgs) Handles cmdRecargoEquiv.Click
        ' The button is only made visible by the document-type condition in Load.
        Dim F As ProductosRecargoEquiv.frmPrincipal = ProductosRecargoEquiv.frmPrincipal.Instance(bd, _ut)
        F.Show()
    End Sub
End Class
