Imports Principal = Mantenimiento.frmPrincipal

''' <summary>
''' Each test opens a menu on a new database built from the shipped schema, and the database's name
''' picks the edition under test. Ayuda's Dispose closes every open form after each test.
''' </summary>
Public Class MenuPrincipalTests
    Inherits Ayuda

    <Fact>
    Public Sub EdicionComunMuestraLosBotonesYProductosPasaPorElSelector()
        Dim menu = AbrirMenu(Of Principal)("Mantenimiento_01")
        Dim selector = Control(menu, "frTipoProducto")
        Assert.False(selector.Visible)
        Assert.True(Control(menu, "cmdServicios").Visible)
        Clic(menu, "cmdProductos")
        Assert.True(selector.Visible)
        Clic(menu, "cmdProductoElaborado")
        ' Closing the window removes its entry in VentanaModulo's map. So the next Productos click
        ' builds a new window, and exactly one is open again.
        Abiertas().OfType(Of Productos.frmPrincipal)().Single().Close()
        Clic(menu, "cmdProductoGenerico")
        Assert.Single(Abiertas().OfType(Of Productos.frmPrincipal)())
        Clic(menu, "cmdClientes")
        Assert.Single(Abiertas().OfType(Of Clientes.frmClientes)())
    End Sub

    <Fact>
    Public Sub EdicionTransMuestraAgenciaYNombreComercialYAbreProductosYClientesDR()
        Dim menu = AbrirMenu(Of Principal)("TRANSALMA_01")
        Assert.True(Control(menu, "cmdAgenciaTransportes").Visible)
        Assert.Equal("TrRo", Control(menu, "Label6").Text)
        Assert.Equal("TrRo", Control(menu, "Label9").Text)
        Clic(menu, "cmdProductos")
        Assert.False(Control(menu, "frTipoProducto").Visible)
        Assert.Single(Abiertas().OfType(Of Productos.frmPrincipal)())
        Clic(menu, "cmdClientes")
        Assert.Single(Abiertas().OfType(Of ClientesDR.frmClientes)())
        Assert.Empty(Abiertas().OfType(Of Clientes.frmClientes)())
    End Sub

    <Fact>
    Public Sub EdicionGratisMuestraPanelGratiEnLugarDePanel5()
        Dim menu = AbrirMenu(Of Principal)("GRATIS_01")
        Assert.True(Control(menu, "PanelGrati").Visible)
        Assert.False(Control(menu, "Panel5").Visible)
        ' In this edition PanelGrati replaces Panel5 at the very same location.
        Assert.Equal(Control(menu, "Panel5").Location, Control(menu, "PanelGrati").Location)
    End Sub

    <Fact>
    Public Sub CadaBotonAbreLaVentanaDeSuModulo()
        Dim menu = AbrirMenu(Of Principal)("TRANSALMA_01")
        Dim ventanas As New Dictionary(Of String, Type) From {
            {"cmdServicios", GetType(Servicios.frmPrincipal)}, {"cmdProveedores", GetType(Proveedores.frmPrincipal)},
            {"cmdEmpleados", GetType(Empleados.frmPrincipal)}, {"cmdSecciones", GetType(Secciones.frmPrincipal)},
            {"cmdFPago", GetType(FormasPago.frmPrincipal)}, {"cmdBancos", GetType(Bancos.frmPrincipal)},
            {"cmdTipodeCliente", GetType(TipoCliente.frmPrincipal)}, {"cmdZonas", GetType(Zonas.frmPrincipal)},
            {"cmdPaises", GetType(Paises.frmPrincipal)}, {"cmdSubSecciones", GetType(SubSecciones.frmPrincipal)},
            {"cmdAgenciaTransportes", GetType(AgenciaTransportes.frmPrincipal)},
            {"cmdRecargoEquiv", GetType(ProductosRecargoEquiv.frmPrincipal)}}
        ' Each button opens a different module, so every click adds a new form at the end of the
        ' open list, and Last() is the window that click opened.
        For Each boton In ventanas
            Clic(menu, boton.Key)
            Dim abierta = Abiertas().Last()
            Assert.IsType(boton.Value, abierta)
            ' The title comes from VentanaModulo's constructor, which sets it to the namespace of
            ' the window's type.
            Assert.Equal(boton.Value.Namespace, abierta.Text)
        Next
    End Sub

    <Fact>
    Public Sub LicenciaCaducadaAvisaEnCambioDePreciosYTarifas()
        Dim menu = AbrirMenu(Of Principal)("Mantenimiento_01")
        Clic(menu, "cmdCambioPrecios")
        Clic(menu, "cmdTarifas")
        ' Utilidades1.ObtenerTipoLic always answers LIC_CADUCADA here, so both buttons show
        ' frmModCaducado instead of opening their windows.
        Assert.Equal(2, Abiertas().OfType(Of Avisos.frmModCaducado)().Count())
        Assert.Empty(Abiertas().OfType(Of CambioPrecios.frmCambioPrecios)())
        Assert.Empty(Abiertas().OfType(Of Tarifas.frmPrincipal)())
    End Sub

    <Fact>
    Public Sub EmpleadoRestringidoRecibeElAvisoYElLibreAbre()
        ' The schema gives employee 2 the rows (Mantenimiento, frmPrincipal, "") and
        ' (Mantenimiento, Clientes, ""), while employee 1 has none.
        Dim menu = AbrirMenu(Of Principal)("Mantenimiento_01", empleado:=2)
        Assert.True(ClicDenegado(menu, "cmdServicios"))
        Assert.Empty(Abiertas().OfType(Of Servicios.frmPrincipal)())
        ' The menu is closed first because Instance would otherwise hand back this same open menu,
        ' still holding employee 2's restrictions.
        menu.Close()
        menu = AbrirMenu(Of Principal)("Mantenimiento_01", empleado:=1)
        Assert.False(ClicDenegado(menu, "cmdServicios"))
        Assert.Single(Abiertas().OfType(Of Servicios.frmPrincipal)())
    End Sub

    <Fact>
    Public Sub SalirOcultaElSelectorYLuegoCierraYInstanceDaUnoNuevo()
        Dim menu = AbrirMenu(Of Principal)("Mantenimiento_01")
        ' While the menu is open, Instance returns that same menu, even when every argument is
        ' Nothing.
        Assert.Same(menu, Principal.Instance(Nothing, Nothing, Nothing))
        Clic(menu, "cmdProductos")
        ' When the selector is showing, the first Button15 click only hides it. The second click
        ' closes the menu.
        Clic(menu, "Button15")
        Assert.False(Control(menu, "frTipoProducto").Visible)
        Assert.Contains(menu, Abiertas())
        Clic(menu, "Button15")
        Assert.DoesNotContain(menu, Abiertas())
        ' After the menu has closed, Instance builds a new menu instead of returning the old one.
        Assert.NotSame(menu, AbrirMenu(Of Principal)("Mantenimiento_01"))
    End Sub

    <Fact>
    Public Sub ElColorDelPuestoPintaElFondo()
        ' The colour is written to the colores row under this machine's disco_num and proc before
        ' the menu opens. The comparison below uses ARGB values rather than Color structures.
        Dim menu = AbrirMenu(Of Principal)("Mantenimiento_01", color:="#FF8000")
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), menu.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub LosConstructoresSinArgumentosAbrenLaBaseDeLaConfiguracion()
        Dim carpeta = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        CrearBD("JALLERA_01", carpeta)
        ' DataDirectory is pointed at the folder holding JALLERA_01 before the parameterless
        ' constructors run. Those constructors are expected to open that database from the
        ' configuration.
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta)
        Using menu As New Principal()
            ' The expected name is the file name up to the underscore, in capitals: JALLERA_01
            ' gives JALLERA.
            Assert.Equal("JALLERA", menu.obtenerNombreBD())
        End Using
        Dim solver As New Mantenimiento.frmPrincipalSolverDR()
        solver.Show()
        Assert.True(Control(solver, "cmdAgenciaTransportes").Visible)
    End Sub
End Class
