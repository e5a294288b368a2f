''' <summary>
''' Checks rules that sit beside the menu's buttons. It covers how the menu names its database and
''' trade name, and how restriction keys compare with Nothing and "". It also covers that
''' restrictions load only for their own employee, and how CambiarTamaño scales a form and its
''' controls. Each test builds its own database or form.
''' </summary>
Public Class ReglasTests
    Inherits Ayuda

    <Fact>
    Public Sub NombreDeLaBaseYNombreComercial()
        Dim menu = AbrirMenu(Of Mantenimiento.frmPrincipal)("Mantenimiento_01")
        Assert.Equal("MANTENIMIENTO", menu.obtenerNombreBD())
        Assert.Equal("", menu.obtenerNombreComercial())
        menu.Close()
        ' A "lorvora" connection takes the catalogue's name in place of the file's.
        menu = AbrirMenu(Of Mantenimiento.frmPrincipal)("lorvora_01")
        Assert.Equal("MAIN", menu.obtenerNombreBD())
    End Sub

    <Fact>
    Public Sub PermisosSeComparanComoCadenasDeVisualBasic()
        Dim guardado As New PermisosEmpleado.Permisos("Mantenimiento", "frmPrincipal", "")
        Assert.Equal(guardado, New PermisosEmpleado.Permisos("Mantenimiento", "frmPrincipal", Nothing))
        Assert.NotEqual(guardado, New PermisosEmpleado.Permisos("Mantenimiento", "Clientes", Nothing))
    End Sub

    <Fact>
    Public Sub ObtenerListaRestriccionesLeeSoloLasDelEmpleado()
        Dim bd = CrearBD("Mantenimiento_01")
        ' The extra row belongs to employee 3, so it checks the WHERE filter: neither employee 1
        ' nor employee 2 should load it.
        Ejecutar(bd, "INSERT INTO restricciones VALUES (3, 'Mantenimiento', 'Otro', '')")
        Dim emp2 As New PermisosEmpleado.PermisosEmpleado(2, "")
        Dim emp1 As New PermisosEmpleado.PermisosEmpleado(1, "")
        Assert.Null(emp1.ListaRestricciones)
        emp2.ObtenerListaRestricciones(bd)
        emp1.ObtenerListaRestricciones(bd)
        Assert.Equal({New PermisosEmpleado.Permisos("Mantenimiento", "frmPrincipal", ""),
                      New PermisosEmpleado.Permisos("Mantenimiento", "Clientes", "")}, emp2.ListaRestricciones)
        ' Employee 1 has no rows, so after loading the list is empty rather than Nothing.
        Assert.Empty(emp1.ListaRestricciones)
    End Sub

    <Fact>
    Public Sub CambiarTamañoEscalaElFormularioYSusControles()
        Using f As New Form With {.ClientSize = New Size(400, 300)}
            Dim boton As New Button With {.Bounds = New Rectangle(100, 50, 40, 20)}
            f.Controls.Add(boton)
            ' The factors are computed from the outer Width and Height, not ClientSize, so the
            ' target is given in those same outer units.
            Dim ancho = f.Width, alto = f.Height
            Call New Redimensionar.Redimensionar().CambiarTamaño(f, ancho, alto, ancho * 2, alto * 3)
            ' With factors 2 and 3, the button at (100, 50) sized 40 by 20 scales to (200, 150)
            ' sized 80 by 60.
            Assert.Equal(New Rectangle(200, 150, 80, 60), boton.Bounds)
            ' The form itself is not scaled: its Size is set directly to the target width and
            ' height.
            Assert.Equal(New Size(ancho * 2, alto * 3), f.Size)
        End Using
    End Sub
End Class
