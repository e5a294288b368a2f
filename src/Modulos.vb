''' <summary>
''' A module's window, opened once: Abrir builds it on the first call, brings the open one
''' forward after, and builds a new one once it was closed.
''' </summary>
Public Class VentanaModulo
    Inherits Form

    ''' <summary>
    ''' The map is keyed by the exact runtime type, so Productos.frmPrincipal and
    ''' Servicios.frmPrincipal are separate keys even though they share a simple name. It is Shared,
    ''' so all VentanaModulo subclasses use one map, and each type has at most one entry at a time.
    ''' </summary>
    Private Shared ReadOnly abiertas As New Dictionary(Of Type, Form)

    ''' <summary>Titled with its module's name, the namespace that holds it.</summary>
    Public Sub New()
        ' GetType() here returns the runtime type of the form being built, not VentanaModulo, so
        ' Servicios.frmPrincipal is titled "Servicios". The tests compare a window's Text with its
        ' type's namespace to tell which module opened.
        Text = Me.GetType().Namespace
    End Sub

    ''' <summary>
    ''' If the map already holds this type, the window is activated and returned. Otherwise a new
    ''' window is built with the parameterless constructor, recorded and returned. Abrir never calls
    ''' Show, so a newly built window only appears, and only joins Application.OpenForms, once the
    ''' caller shows it.
    ''' </summary>
    Protected Shared Function Abrir(Of T As {VentanaModulo, New})() As T
        Dim ventana As Form = Nothing
        ' A hit means a window of this type was built and has not yet raised FormClosing.
        If abiertas.TryGetValue(GetType(T), ventana) Then
            ventana.Activate()
        Else
            ' New T() runs VentanaModulo's constructor first, so the title is already set when the
            ' window is recorded.
            ventana = New T()
            ' Only this line writes to the map, and always with a New T() under GetType(T), so
            ' each entry's value has its key's type.
            abiertas(GetType(T)) = ventana
        End If
        ' The stored Form is converted back to T. Because of the invariant kept at the write
        ' above, the conversion always succeeds.
        Return ventana
    End Function

    ''' <summary>
    ''' Removing the entry when the form closes is what makes the next Abrir for this type build a
    ''' new window rather than activate the one being closed.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        ' The key is Me.GetType(), the same runtime type Abrir used as T, so the entry it removes
        ' is this window's own.
        abiertas.Remove(Me.GetType())
        MyBase.OnFormClosing(e)
    End Sub
End Class

Namespace Global.Productos
    ''' <summary>
    ''' The Productos module's window. Instance returns the one window of this type through Abrir.
    ''' </summary>
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        ''' <summary>
        ''' Every Instance property in this file follows the same pattern: it ends in Abrir of its
        ''' own type, so repeated reads return the same open window until that window closes.
        ''' </summary>
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado, ByVal opcion1 As Boolean, ByVal opcion2 As Boolean) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Servicios
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal opcion As Boolean) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Empleados
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal opcion As Boolean) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Proveedores
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado, ByVal opcion As Boolean) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.AgenciaTransportes
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado, ByVal opcion As Boolean) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Clientes
    ''' <summary>
    ''' Clientes and ClientesDR each declare a frmClientes. They are different types, so each has
    ''' its own entry in the map, and the open window of one never stands in for the other.
    ''' </summary>
    Public Class frmClientes
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado, ByVal opcion As Boolean, ByVal numero As Integer, ByVal texto As String) As frmClientes
            Get
                Return Abrir(Of frmClientes)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.ClientesDR
    Public Class frmClientes
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado, ByVal opcion As Boolean, ByVal numero As Integer, ByVal texto As String) As frmClientes
            Get
                Return Abrir(Of frmClientes)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Tarifas
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal empAcceso As PermisosEmpleado.PermisosEmpleado) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.CambioPrecios
    ''' <summary>
    ''' Unlike most modules here, this window's type is not named frmPrincipal; Abrir works by type,
    ''' so the name makes no difference to it.
    ''' </summary>
    Public Class frmCambioPrecios
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmCambioPrecios
            Get
                Return Abrir(Of frmCambioPrecios)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Secciones
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.FormasPago
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Bancos
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.TipoCliente
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Zonas
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.Paises
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.SubSecciones
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace

Namespace Global.ProductosRecargoEquiv
    Public Class frmPrincipal
        Inherits Mantenimiento.VentanaModulo
        Public Shared ReadOnly Property Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1) As frmPrincipal
            Get
                Return Abrir(Of frmPrincipal)()
            End Get
        End Property
    End Class
End Namespace
