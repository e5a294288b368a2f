Namespace Global.Avisos
    ''' <summary>
    ''' A notice: its message and a button that closes it.
    ''' </summary>
    Public Class frmAviso
        Inherits Form

        ''' <summary>
        ''' Builds a fixed-size dialog centred on the screen. Its label shows mensaje and its
        ''' Aceptar button closes the form. Because the button is also the AcceptButton, pressing
        ''' Enter closes the notice too.
        ''' </summary>
        Public Sub New(ByVal titulo As String, ByVal mensaje As String)
            Text = titulo
            ClientSize = New Size(360, 120)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            MaximizeBox = False
            MinimizeBox = False
            Dim lblMensaje As New Label With {.Text = mensaje, .Location = New Point(12, 12), .Size = New Size(336, 50)}
            Dim cmdAceptar As New Button With {.Text = "Aceptar", .Location = New Point(270, 80)}
            AddHandler cmdAceptar.Click, Sub() Close()
            Controls.Add(lblMensaje)
            Controls.Add(cmdAceptar)
            AcceptButton = cmdAceptar
        End Sub
    End Class

    ''' <summary>
    ''' A notice with a fixed title and message; the tests expect it when a restricted employee
    ''' clicks a menu button.
    ''' </summary>
    Public Class frmPermisoDenegado
        Inherits frmAviso

        Public Sub New(ByVal solverDR As Boolean)
            MyBase.New("Permiso denegado", "No tiene permiso para abrir esta ventana.")
        End Sub
    End Class

    ''' <summary>
    ''' A notice with a fixed title and message; the tests expect it in place of a module's window
    ''' when the licence check answers LIC_CADUCADA.
    ''' </summary>
    Public Class frmModCaducado
        Inherits frmAviso

        Public Sub New()
            MyBase.New("Módulo caducado", "La licencia de este módulo ha caducado.")
        End Sub
    End Class
End Namespace
