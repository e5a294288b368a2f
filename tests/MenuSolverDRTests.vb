Imports Solver = Mantenimiento.frmPrincipalSolverDR

''' <summary>
''' These tests use the same helpers and per-test databases as MenuPrincipalTests, but open
''' frmPrincipalSolverDR.
''' </summary>
Public Class MenuSolverDRTests
    Inherits Ayuda

    <Fact>
    Public Sub EdicionJalleraMuestraAgenciaYAbreProductosYClientesDR()
        Dim menu = AbrirMenu(Of Solver)("JALLERA_01")
        Assert.True(Control(menu, "cmdAgenciaTransportes").Visible)
        Clic(menu, "cmdProductos")
        ' In the JALLERA edition, cmdProductos skips the product-type selector and opens Productos
        ' directly.
        Assert.False(Control(menu, "frTipoProducto").Visible)
        Assert.Single(Abiertas().OfType(Of Productos.frmPrincipal)())
        Clic(menu, "cmdClientes")
        Assert.Single(Abiertas().OfType(Of ClientesDR.frmClientes)())
    End Sub

    <Fact>
    Public Sub EdicionComunPasaPorElSelectorYAbreClientesYCambioDePrecios()
        Dim menu = AbrirMenu(Of Solver)("Mantenimiento_01")
        Assert.False(Control(menu, "cmdAgenciaTransportes").Visible)
        Clic(menu, "cmdProductos")
        Assert.True(Control(menu, "frTipoProducto").Visible)
        Clic(menu, "cmdProductoElaborado")
        Assert.Single(Abiertas().OfType(Of Productos.frmPrincipal)())
        Clic(menu, "cmdClientes")
        Assert.Single(Abiertas().OfType(Of Clientes.frmClientes)())
        ' In the same common edition, with the same licence answer, frmPrincipal shows
        ' frmModCaducado for this button, whereas this menu opens Cambio de precios.
        Clic(menu, "cmdCambioPrecios")
        Assert.Single(Abiertas().OfType(Of CambioPrecios.frmCambioPrecios)())
    End Sub

    <Fact>
    Public Sub EmpleadoRestringidoEnClientesRecibeElAviso()
        Dim menu = AbrirMenu(Of Solver)("Mantenimiento_01", empleado:=2)
        ' Employee 2's restriction rows include (Mantenimiento, Clientes, ""). In this menu, a
        ' click on Tarifas is expected to show the denial notice and open no Tarifas window.
        Assert.True(ClicDenegado(menu, "cmdTarifas"))
        Assert.Empty(Abiertas().OfType(Of Tarifas.frmPrincipal)())
    End Sub
End Class
