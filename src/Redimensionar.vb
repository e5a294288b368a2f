Namespace Global.Redimensionar
    Public Class Redimensionar
        ''' <summary>
        ''' Scales the form and its controls from their designer size (ancho x alto) to the
        ''' screen's working area.
        ''' </summary>
        Public Sub CambiarTamaño(ByVal formulario As Form, ByVal ancho As Integer, ByVal alto As Integer,
                                 ByVal anchoPantalla As Integer, ByVal altoPantalla As Integer)
            Dim factor As New SizeF(CSng(anchoPantalla / ancho), CSng(altoPantalla / alto))
            For Each control As Control In formulario.Controls
                control.Scale(factor)
            Next
            formulario.Size = New Size(anchoPantalla, altoPantalla)
        End Sub
    End Class

    ''' <summary>
    ''' This workstation's bar colour, kept in the colores table under its disk and processor.
    ''' </summary>
    Public Class Colorear
        Private ReadOnly _color As Color = Color.Empty

        Public Sub New(ByVal conexion As SqliteConnection, ByVal disco_num As String, ByVal proc As String)
            Using cmd As New SqliteCommand("SELECT color FROM colores WHERE disco = @disco AND procesador = @proc", conexion)
                cmd.Parameters.AddWithValue("@disco", disco_num)
                cmd.Parameters.AddWithValue("@proc", proc)
                Dim valor = cmd.ExecuteScalar()
                If valor IsNot Nothing Then _color = ColorTranslator.FromHtml(CStr(valor))
            End Using
        End Sub

        Public Sub ColorearFormulario(ByVal formulario As Form)
            If Not _color.IsEmpty Then formulario.BackColor = _color
        End Sub

        Public Function ObtenerColor_Barras() As Color
            Return _color
        End Function
    End Class
End Namespace
