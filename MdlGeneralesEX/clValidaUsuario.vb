''' <summary>The signed-in user: ids as the service knows them, names and roles.</summary>
Public Class clValidaUsuario
    Public nidempresa As String = ""
    Public nidusuario As String = ""
    Public NEmpresa As String = ""
    Public NUsuario As String = ""
    Public roles As Integer() = {}
End Class
