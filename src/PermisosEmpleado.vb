Namespace Global.PermisosEmpleado
    ''' <summary>
    ''' An employee and the windows that employee may not open.
    ''' </summary>
    Public Class PermisosEmpleado
        ''' <summary>
        ''' Only the employee number is kept. It is the value ObtenerListaRestricciones filters rows
        ''' by.
        ''' </summary>
        Private ReadOnly _empleado As Integer

        Public Sub New(ByVal empleado As Integer, ByVal nombre As String)
            _empleado = empleado
        End Sub

        ''' <summary>
        ''' Nothing until ObtenerListaRestricciones has loaded it.
        ''' </summary>
        Public Property ListaRestricciones As List(Of Permisos)

        ''' <summary>
        ''' The rows are gathered into a new local list that is assigned only after the reader
        ''' finishes. If the query fails, the earlier list, or Nothing, stays in place. An employee
        ''' with no rows gets an empty list, not Nothing.
        ''' </summary>
        Public Sub ObtenerListaRestricciones(ByVal bd As ConexionBD.ConexionBD)
            Dim lista As New List(Of Permisos)
            Using cmd As New SqliteCommand("SELECT area, formulario, modulo FROM restricciones WHERE empleado = @empleado", bd.conexion)
                cmd.Parameters.AddWithValue("@empleado", _empleado)
                Using lector = cmd.ExecuteReader()
                    While lector.Read()
                        lista.Add(New Permisos(lector.GetString(0), lector.GetString(1), lector.GetString(2)))
                    End While
                End Using
            End Using
            ListaRestricciones = lista
        End Sub
    End Class

    ''' <summary>
    ''' One restriction key. Parts compare as Visual Basic strings, so Nothing equals "".
    ''' </summary>
    Public Class Permisos
        Private ReadOnly _area As String
        Private ReadOnly _formulario As String
        Private ReadOnly _modulo As String

        Public Sub New(ByVal area As String, ByVal formulario As String, ByVal modulo As String)
            _area = area
            _formulario = formulario
            _modulo = modulo
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim otro = TryCast(obj, Permisos)
            ' Visual Basic's = on strings treats Nothing and "" as equal, so ("a", "b", Nothing)
            ' equals ("a", "b", "").
            Return otro IsNot Nothing AndAlso _area = otro._area AndAlso _formulario = otro._formulario AndAlso _modulo = otro._modulo
        End Function

        Public Overrides Function GetHashCode() As Integer
            ' The & operator turns Nothing into "", so keys that are equal above also hash alike.
            ' The null-character separators keep ("ab", "c") apart from ("a", "bc").
            Return (_area & vbNullChar & _formulario & vbNullChar & _modulo).GetHashCode()
        End Function
    End Class
End Namespace
