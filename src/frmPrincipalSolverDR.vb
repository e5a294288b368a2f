''' <summary>
''' Main maintenance menu form. Each button asks PermisosAbrirVentana about the employee's
''' restrictions, then opens a shared window from another module through that module's Instance
''' property, passing the connection, utilities and permissions held in the three fields. Only one
''' instance of this menu is kept, in a shared field that is cleared when the form closes. The
''' connection string decides which buttons and screens appear: when it contains JALLERA, the
''' transport agency button is shown and the product-type panel is skipped. The product-type panel
''' frTipoProducto covers Panel4, and Button15 hides it again before it can close the form.
''' </summary>
Public Class frmPrincipalSolverDR
    Private bd As ConexionBD.ConexionBD
    Private empAcceso As PermisosEmpleado.PermisosEmpleado
    Private ut As Utilidades.Utilidades1
    ''' <summary>
    ''' Starts empty, so the recargo-equiv test in MostrarOcultarBotones leaves cmdRecargoEquiv as
    ''' the designer set it unless this value is changed before that test runs.
    ''' </summary>
    Dim tipoDocumento As String = ""
    ''' <summary>
    ''' Takes the caller's connection, utilities and permissions as given; the Instance property
    ''' uses this overload.
    ''' </summary>
    Public Sub New(ByVal _bd As ConexionBD.ConexionBD, _ut As Utilidades.Utilidades1, _empAcceso As PermisosEmpleado.PermisosEmpleado)
        bd = _bd
        ut = _ut
        empAcceso = _empAcceso
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim am As New Redimensionar.Redimensionar

        ' Scales the form from its designed Width and Height to the primary screen's working area;
        ' those sizes exist only after InitializeComponent, so this step must come after it.
        am.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        ' Colouring uses the open connection and the utilities' disk number and process values, so
        ' bd and ut must already be assigned, as the lines above do.
        Dim cf As New Redimensionar.Colorear(bd.conexion, ut.disco_num, ut.proc)

        cf.ColorearFormulario(Me)

        ' This method also handles Load, so the button setup runs here and again when the form
        ' loads; both runs give the same result.
        MostrarOcultarBotones()
    End Sub
    ''' <summary>
    ''' Builds its own dependencies instead of receiving them. It opens a connection, creates
    ''' permissions for employee 1, loads their restriction list and creates the utilities, all
    ''' before the designer code so the sizing and colouring below can use them.
    ''' </summary>
    Public Sub New()
        bd = ConexionBD.ConexionBD.AbrirConexion()
        empAcceso = New PermisosEmpleado.PermisosEmpleado(1, "<empleado>")
        empAcceso.ObtenerListaRestricciones(bd)
        ut = New Utilidades.Utilidades1(bd.conexion, "<usuario>", "<contraseña>", "3757", Application.StartupPath)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim am As New Redimensionar.Redimensionar

        am.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        Dim cf As New Redimensionar.Colorear(bd.conexion, ut.disco_num, ut.proc)

        cf.ColorearFormulario(Me)

        MostrarOcultarBotones()
    End Sub
    ''' <summary>
    ''' Holds the single open menu; Instance sets it and FormClosing clears it, so the next request
    ''' builds a new form.
    ''' </summary>
    Private Shared instancia As frmPrincipalSolverDR


    ''' <summary>
    ''' The arguments are used only when no form exists yet; on later calls they are ignored and the
    ''' existing form is brought forward with Activate. For example, a second call with a different
    ''' connection still returns the form bound to the first one.
    ''' </summary>
    Public Shared ReadOnly Property Instance(ByVal _bd As ConexionBD.ConexionBD, _ut As Utilidades.Utilidades1, _empAcceso As PermisosEmpleado.PermisosEmpleado) As frmPrincipalSolverDR
        Get
            If instancia Is Nothing Then
                instancia = New frmPrincipalSolverDR(_bd, _ut, _empAcceso)
            Else
                instancia.Activate()
            End If
            Return instancia
        End Get
    End Property


    Private Sub Label1_Paint(sender As Object, e As PaintEventArgs) Handles Label1.Paint
        ' The late-bound assignment through Object makes the label's background transparent on
        ' every paint.
        sender.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Works as a back button: while the product-type panel is open, a click only hides the panel,
    ''' and the next click closes the form.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If frTipoProducto.Visible Then
            frTipoProducto.Visible = False
        Else
            Me.Close()
        End If
    End Sub
    Private Sub Formulario_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Without this reset, Instance would keep returning the closed form instead of building a
        ' new one.
        instancia = Nothing
    End Sub

    Private Sub MostrarOcultarBotones() Handles MyBase.Load
        ' The match ignores case, so "jallera" anywhere in the connection string also shows
        ' cmdAgenciaTransportes, which the designer hides.
        If UCase(bd.conexion.ConnectionString).Contains("JALLERA") Then
            cmdAgenciaTransportes.Visible = True

        End If

        ' The panel starts hidden and is given Panel4's position and size, so it takes exactly
        ' that place when cmdProductos shows it.
        frTipoProducto.Visible = False

        frTipoProducto.Location = Panel4.Location
        frTipoProducto.Size = Panel4.Size

        ' The button is set visible only when tipoDocumento equals "recargo-equiv" in any
        ' case; an empty value skips the check.
        If tipoDocumento.Length > 3 Then
            If tipoDocumento.ToLower = "recargo-equiv" Then
                cmdRecargoEquiv.Visible = True
            End If
        End If


    End Sub

    Private Sub cmdProductos_Click(sender As Object, e As EventArgs) Handles cmdProductos.Click
        ' sender.Tag is passed late-bound as the access name, so each button's Tag chooses which
        ' restriction is checked.
        If PermisosAbrirVentana(sender.Tag) Then
            ' With a JALLERA connection the products screen opens directly. Otherwise the
            ' product-type panel is shown, and its two buttons open the screen without a second
            ' permission check.
            If UCase(bd.conexion.ConnectionString).Contains("JALLERA") Then
                Dim f As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, ut, empAcceso, False, False)
                f.Show()
            Else
                frTipoProducto.Visible = True
            End If
        End If



    End Sub

    Private Sub cmdServicios_Click(sender As Object, e As EventArgs) Handles cmdServicios.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Servicios.frmPrincipal = Servicios.frmPrincipal.Instance(bd, ut, False)
            f.Show()
        End If

    End Sub

    Private Sub cmdProveedores_Click(sender As Object, e As EventArgs) Handles cmdProveedores.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Proveedores.frmPrincipal = Proveedores.frmPrincipal.Instance(bd, ut, empAcceso, False)
            f.Show()
        End If

    End Sub

    Private Sub cmdEmpleados_Click(sender As Object, e As EventArgs) Handles cmdEmpleados.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Empleados.frmPrincipal = Empleados.frmPrincipal.Instance(bd, ut, False)
            f.Show()
        End If

    End Sub

    Private Sub cmdSecciones_Click(sender As Object, e As EventArgs) Handles cmdSecciones.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Secciones.frmPrincipal = Secciones.frmPrincipal.Instance(bd, ut)
            f.Show()
        End If

    End Sub

    ''' <summary>
    ''' Returns True unless a restriction built from Mantenimiento, Clientes and the given access
    ''' name is in the employee's list; a missing permission object or list allows everything. On a
    ''' match it shows the denial notice modally and disposes of it before returning False.
    ''' </summary>
    Private Function PermisosAbrirVentana(ByVal acceso As String) As Boolean
        Dim res As Boolean = True
        'Comprobamos si existen restricciones para abrir esta ventana
        If empAcceso IsNot Nothing Then
            If empAcceso.ListaRestricciones IsNot Nothing Then
                ' Every button passes the same first two values, so only the Tag tells one
                ' restriction from another.
                Dim restAct As New PermisosEmpleado.Permisos("Mantenimiento", "Clientes", acceso)
                If empAcceso.ListaRestricciones.Contains(restAct) Then
                    Dim f As New Avisos.frmPermisoDenegado(True)
                    f.ShowDialog()
                    f.Dispose()
                    res = False
                End If
            End If
        End If
        Return res
    End Function

    Private Sub cmdClientes_Click(sender As Object, e As EventArgs) Handles cmdClientes.Click
        If PermisosAbrirVentana(sender.Tag) Then
            ' The same JALLERA test used elsewhere picks between two client screens that receive
            ' identical arguments.
            If UCase(bd.conexion.ConnectionString).Contains("JALLERA") Then
                Dim f As ClientesDR.frmClientes = ClientesDR.frmClientes.Instance(bd, ut, empAcceso, True, 2, "")
                f.Show()
            Else
                Dim f As Clientes.frmClientes = Clientes.frmClientes.Instance(bd, ut, empAcceso, True, 2, "")
                f.Show()
            End If

        End If


    End Sub

    Private Sub cmdFPago_Click(sender As Object, e As EventArgs) Handles cmdFPago.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim FP As FormasPago.frmPrincipal = FormasPago.frmPrincipal.Instance(bd, ut)
            FP.Show()
        End If


    End Sub

    Private Sub cmdBancos_Click(sender As Object, e As EventArgs) Handles cmdBancos.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim b As Bancos.frmPrincipal = Bancos.frmPrincipal.Instance(bd, ut)
            b.Show()
        End If


    End Sub

    ''' <summary>
    ''' Same transparency reset as Label1_Paint, applied to Label2.
    ''' </summary>
    Private Sub Label2_Paint(sender As Object, e As PaintEventArgs) Handles Label2.Paint
        sender.BackColor = Color.Transparent
    End Sub

    Private Sub cmdCambioPrecios_Click(sender As Object, e As EventArgs) Handles cmdCambioPrecios.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As CambioPrecios.frmCambioPrecios = CambioPrecios.frmCambioPrecios.Instance(bd, ut)
            f.Show()
        End If


    End Sub

    Private Sub cmdTarifas_Click(sender As Object, e As EventArgs) Handles cmdTarifas.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Tarifas.frmPrincipal = Tarifas.frmPrincipal.Instance(bd, ut, empAcceso)
            f.Show()
        End If


    End Sub

    Private Sub cmdTipodeCliente_Click(sender As Object, e As EventArgs) Handles cmdTipodeCliente.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As TipoCliente.frmPrincipal = TipoCliente.frmPrincipal.Instance(bd, ut)
            f.Show()
        End If


    End Sub

    Private Sub cmdZonas_Click(sender As Object, e As EventArgs) Handles cmdZonas.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As Zonas.frmPrincipal = Zonas.frmPrincipal.Instance(bd, ut)
            f.Show()
        End If


    End Sub

    Private Sub cmdPaises_Click(sender As Object, e As EventArgs) Handles cmdPaises.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim pa As Paises.frmPrincipal = Paises.frmPrincipal.Instance(bd, ut)
            pa.Show()
        End If


    End Sub

    Private Sub cmdSubSecciones_Click(sender As Object, e As EventArgs) Handles cmdSubSecciones.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim f As SubSecciones.frmPrincipal = SubSecciones.frmPrincipal.Instance(bd, ut)
            f.Show()
        End If

    End Sub

    Private Sub cmdAgenciaTransportes_Click(sender As Object, e As EventArgs) Handles cmdAgenciaTransportes.Click
        If PermisosAbrirVentana(sender.Tag) Then
            Dim AT As AgenciaTransportes.frmPrincipal = AgenciaTransportes.frmPrincipal.Instance(bd, ut, empAcceso, False)
            AT.Show()
        End If

    End Sub

    Private Sub cmdProductoGenerico_Click(sender As Object, e As EventArgs) Handles cmdProductoGenerico.Click
        ' The two product-type buttons open the same screen and differ only in the last flag:
        ' False here, True in cmdProductoElaborado_Click.
        Dim pg As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, ut, empAcceso, True, False)
        pg.Show()
    End Sub

    Private Sub cmdProductoElaborado_Click(sender As Object, e As EventArgs) Handles cmdProductoElaborado.Click
        Dim pg As Productos.frmPrincipal = Productos.frmPrincipal.Instance(bd, ut, empAcceso, True, True)
        pg.Show()
    End Sub

    Private Sub cmdRecargoEquiv_Click(sender As Object, e As EventArgs) Handles cmdRecargoEquiv.Click
        ' Opens without calling PermisosAbrirVentana; the recargo-equiv test in
        ' MostrarOcultarBotones is what makes this button visible.
        Dim re As ProductosRecargoEquiv.frmPrincipal = ProductosRecargoEquiv.frmPrincipal.Instance(bd, ut)
        re.Show()
    End Sub


End Class
