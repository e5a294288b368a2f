' STAND-IN: Utilidades1 takes the place of the shared Utilidades library and its licence
' server, which can't be had here. It gives this machine's identifiers and always answers that
' the licence has expired; nothing gets past it.
Namespace Global.Utilidades
    Public Class Utilidades1
        Public Const LIC_CADUCADA As Integer = 0

        ''' <summary>Stands in for the disk serial: this machine's name.</summary>
        Public disco_num As String = Environment.MachineName
        ''' <summary>Stands in for the processor id: this machine's processor count.</summary>
        Public proc As String = CStr(Environment.ProcessorCount)

        Public Sub New(ByVal conexion As SqliteConnection, ByVal usuario As String, ByVal clave As String,
                       ByVal codigo As String, ByVal ruta As String)
        End Sub

        ''' <summary>The licence server always refuses.</summary>
        Public Function ObtenerTipoLic() As Integer
            Return LIC_CADUCADA
        End Function
    End Class
End Namespace
