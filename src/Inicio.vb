''' <summary>
''' Opens the maintenance menu as the ERP does: the connection, the licence utilities and the
''' employee's restrictions, then frmPrincipal, or frmPrincipalSolverDR when an argument says
''' SolverDR. The employee's number is the first argument, 1 when none is given.
''' </summary>
Module Inicio
    Sub Main(ByVal args As String())
        Dim bd = ConexionBD.ConexionBD.AbrirConexion()
        Dim ut As New Utilidades.Utilidades1(bd.conexion, "<usuario>", "<contraseña>", "<clave>", Application.StartupPath)
        Dim empleado As Integer = If(args.Length > 0 AndAlso IsNumeric(args(0)), CInt(args(0)), 1)
        Dim empAcceso As New PermisosEmpleado.PermisosEmpleado(empleado, "")
        empAcceso.ObtenerListaRestricciones(bd)
        If args.Contains("SolverDR") Then
            Application.Run(frmPrincipalSolverDR.Instance(bd, ut, empAcceso))
        Else
            Application.Run(frmPrincipal.Instance(bd, ut, empAcceso))
        End If
    End Sub
End Module
