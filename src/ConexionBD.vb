Namespace Global.ConexionBD
    ''' <summary>
    ''' The program's open connection to its SQLite database.
    ''' </summary>
    Public Class ConexionBD
        Public conexion As SqliteConnection

        Public Sub New(ByVal cadenaConexion As String)
            conexion = New SqliteConnection(cadenaConexion)
            conexion.Open()
        End Sub

        ''' <summary>
        ''' Opens the connection string named ConexionBD in the program's configuration file.
        ''' </summary>
        Public Shared Function AbrirConexion() As ConexionBD
            Return New ConexionBD(ConfigurationManager.ConnectionStrings("ConexionBD").ConnectionString)
        End Function
    End Class
End Namespace
