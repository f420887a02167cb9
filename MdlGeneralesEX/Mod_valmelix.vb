''' <summary>The session: the signed-in user, the service's control answers and the service itself.</summary>
Public Module Mod_valmelix

    Public PAR_ValidaUsuario As New clValidaUsuario
    Public PAR_ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
    Public PAR_ControlMensajes As New clControlMensajes
    Public PAR_DIRECTORIOROOT As String = ""
    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJB.WSEDIV2ControlEJBService

    ''' <summary>Signs the user in by login and fills PAR_ValidaUsuario; False for an unknown login.</summary>
    Public Function IniciarSesion(ByVal login As String) As Boolean
        Dim usuario = WS_WSEDIV2ControlEJB.InicioSesion(login)
        If usuario Is Nothing Then Return False
        PAR_ValidaUsuario = New clValidaUsuario With {.nidempresa = usuario.nidempresa, .nidusuario = usuario.nid,
            .NEmpresa = usuario.nombreEmpresa, .NUsuario = usuario.nombre & " " & usuario.apellido_Paterno & " " & usuario.apellido_Materno,
            .roles = If(usuario.roles, New Integer() {})}
        PAR_ClsValidaUsuario = New WSEDIV2ControlEJB.ClsValidaUsuario With {.nidempresa = usuario.nidempresa, .nidusuario = usuario.nid}
        Return True
    End Function

End Module
