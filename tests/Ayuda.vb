<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a database made from the shipped schema, the menus opened as the start
''' opens them, and clicks on a shown form. Each test closes the windows it opened.
''' </summary>
Public MustInherit Class Ayuda
    Implements IDisposable

    Protected Shared Function CrearBD(ByVal nombre As String, Optional ByVal carpeta As String = Nothing) As ConexionBD.ConexionBD
        If carpeta Is Nothing Then carpeta = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim bd As New ConexionBD.ConexionBD("Data Source=" & Path.Combine(carpeta, nombre & ".db"))
        Ejecutar(bd, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mantenimiento.sql")))
        Return bd
    End Function

    Protected Shared Sub Ejecutar(ByVal bd As ConexionBD.ConexionBD, ByVal sql As String, ParamArray valores As Object())
        Using cmd As New SqliteCommand(sql, bd.conexion)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Opens a menu as the start does, on a new database of that name; with color, this
    ''' workstation's row in the colores table holds it first.
    ''' </summary>
    Protected Shared Function AbrirMenu(Of T As Form)(ByVal nombreBD As String, Optional ByVal empleado As Integer = 1,
                                                      Optional ByVal color As String = Nothing) As T
        Dim bd = CrearBD(nombreBD)
        Dim ut As New Utilidades.Utilidades1(bd.conexion, "<usuario>", "<contraseña>", "<clave>", Application.StartupPath)
        If color IsNot Nothing Then Ejecutar(bd, "INSERT INTO colores VALUES (@p0, @p1, @p2)", ut.disco_num, ut.proc, color)
        Dim emp As New PermisosEmpleado.PermisosEmpleado(empleado, "")
        emp.ObtenerListaRestricciones(bd)
        Dim menu As Form
        If GetType(T) Is GetType(Mantenimiento.frmPrincipalSolverDR) Then
            menu = Mantenimiento.frmPrincipalSolverDR.Instance(bd, ut, emp)
        Else
            menu = Mantenimiento.frmPrincipal.Instance(bd, ut, emp)
        End If
        menu.Show()
        Return menu
    End Function

    Protected Shared Function Abiertas() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

    Protected Shared Function Control(ByVal f As Form, ByVal nombre As String) As Control
        Return f.Controls.Find(nombre, True)(0)
    End Function

    Protected Shared Sub Clic(ByVal f As Form, ByVal boton As String)
        CType(Control(f, boton), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks and tells whether the modal frmPermisoDenegado showed; a timer started before the
    ''' click closes it.
    ''' </summary>
    Protected Shared Function ClicDenegado(ByVal f As Form, ByVal boton As String) As Boolean
        Dim visto = False
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each aviso In Abiertas().OfType(Of Avisos.frmPermisoDenegado)()
                                       visto = True
                                       aviso.Close()
                                   Next
                               End Sub
        reloj.Start()
        Clic(f, boton)
        reloj.Stop()
        Return visto
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Abiertas()
            f.Close()
        Next
    End Sub
End Class
