' Stand-in for the port's document control web service. It does the server's work in process:
' users, companies, control answers and arrival notices come from WSEDIV2ControlEJB.datos.xml beside
' the program; documents live in an XML file named by the environment variable WSEDIV2_DOCUMENTOS,
' else documentos.xml beside the program, so that what one run stores the next one finds.
Imports System.IO
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.Serialization

Public Class WSEDIV2ControlEJBService

    ' Workflow states, numbered as the client's enumEstadoDeDocumento.
    Private Const CREACION As Integer = 1
    Private Const GUARDADO_NO_FIRMADO As Integer = 2
    Private Const GUARDADO_FIRMADO As Integer = 3
    Private Const APROBADO As Integer = 4
    Private Const RECHAZADO As Integer = 5

    Private Shared Function DescripcionEstado(ByVal estado As Integer) As String
        Select Case estado
            Case CREACION : Return "En Elaboración"
            Case GUARDADO_NO_FIRMADO : Return "Guardado sin firmar"
            Case GUARDADO_FIRMADO : Return "Firmado"
            Case APROBADO : Return "Aprobado"
            Case RECHAZADO : Return "Rechazado"
        End Select
        Return ""
    End Function

#Region "Sesión y control"
    ''' <summary>The user with that login, with company name and roles; Nothing for an unknown login.</summary>
    Public Function InicioSesion(ByVal login As String) As ClsUsuario
        Dim d = LeerDatos()
        Dim u = d.Usuarios.FirstOrDefault(Function(x) String.Equals(x.login, login, StringComparison.OrdinalIgnoreCase))
        If u IsNot Nothing Then u.nombreEmpresa = d.Empresas.First(Function(e) e.nid = u.nidempresa).nombre
        Return u
    End Function

    Public Function ControlMensajes() As ClsControlMensajes
        Return LeerDatos().Control
    End Function

    Public Function AvisosDeArribo(ByVal nidempresa As String) As ClsAvisoArribo()
        Return LeerDatos().Avisos.Where(Function(a) a.nidempresa = nidempresa).ToArray()
    End Function
#End Region

#Region "Documentos"
    ''' <summary>
    ''' Registers a new document's header for the receiving company and answers it with its nid and
    ''' its code: the receiver's prefix, the creation date as yyMMdd and a sequence of that day.
    ''' </summary>
    Public Function RegistraDocumento(ByVal documento As ClsDocumento, ByVal nidempresaDestino As String, ByVal usuario As ClsValidaUsuario) As ClsDocumento
        Dim d = LeerDatos()
        ValidaUsuario(d, usuario)
        Dim destino = d.Empresas.FirstOrDefault(Function(e) e.nid = nidempresaDestino)
        If destino Is Nothing Then Throw New ArgumentException("Empresa destino desconocida: " & nidempresaDestino)
        Dim fecha As Date
        If Not Date.TryParseExact(documento.fechacreacion, "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, fecha) Then fecha = Date.Now
        Dim almacen = LeerAlmacen()
        documento = Copia(documento)
        Dim prefijo = destino.prefijo & "-" & fecha.ToString("yyMMdd") & "-"
        Dim registro As New RegistroDocumento With {.Documento = documento, .nidempresaDestino = nidempresaDestino}
        documento.nid = CStr(almacen.Documentos.Count + 1)
        documento.codigo_de_documento = prefijo & (almacen.Documentos.Where(Function(r) r.Documento.codigo_de_documento.StartsWith(prefijo)).Count() + 1).ToString("0000")
        documento.fechacreacion = fecha.ToString("yyyy-MM-dd HH:mm:ss")
        documento.nidempresa = usuario.nidempresa
        documento.nidusuario = usuario.nidusuario
        documento.estado_documento = CREACION
        documento.nidestado_documento = CREACION
        documento.captpermisomovimiento = Nothing
        almacen.Documentos.Add(registro)
        GuardarAlmacen(almacen)
        Return New ClsDocumento With {.nid = documento.nid, .codigo_de_documento = documento.codigo_de_documento}
    End Function

    ''' <summary>Accion "I" stores the permit of a registered document, "U" replaces it.</summary>
    Public Function CaptPermisoMovimientoDocumento(ByVal permiso As ClsCaptPermisoMovimiento, ByVal accion As String, ByVal usuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As String
        Dim d = LeerDatos()
        ValidaUsuario(d, usuario)
        Dim almacen = LeerAlmacen()
        Dim registro = Buscar(almacen, permiso.niddocumento)
        ValidaCifrado(d.Control.CifradoDocumento, cifrado, permiso.niddocumento)
        Select Case accion
            Case "I"
                If registro.Documento.captpermisomovimiento IsNot Nothing Then Throw New InvalidOperationException("El permiso ya fue registrado")
                registro.Documento.estado_documento = GUARDADO_NO_FIRMADO
                registro.Documento.nidestado_documento = GUARDADO_NO_FIRMADO
            Case "U"
                If registro.Documento.captpermisomovimiento Is Nothing Then Throw New InvalidOperationException("El permiso no ha sido registrado")
            Case Else
                Throw New ArgumentException("Acción desconocida: " & accion)
        End Select
        registro.Documento.captpermisomovimiento = {Copia(permiso)}
        GuardarAlmacen(almacen)
        Return If(accion = "I", "Permiso registrado", "Permiso actualizado") & ": " & registro.Documento.codigo_de_documento
    End Function

    ''' <summary>
    ''' The stored document with its header and permit. A nid the service does not hold answers an
    ''' empty document of the asking user's company, whose nested objects exist.
    ''' </summary>
    Public Function DocumentoConsulta(ByVal nid As Integer, ByVal usuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As ClsDocumento
        Dim d = LeerDatos()
        ValidaUsuario(d, usuario)
        ValidaCifrado(d.Control.CifradoDocumentoPlaneacion, cifrado, CStr(nid))
        Dim registro = LeerAlmacen().Documentos.FirstOrDefault(Function(r) r.Documento.nid = CStr(nid))
        If registro Is Nothing Then
            Return New ClsDocumento With {.nidempresa = usuario.nidempresa, .usuario_Solicitante = New ClsUsuario,
                .captpermisomovimiento = {New ClsCaptPermisoMovimiento With {.viaje = New ClsViajes, .buque = New ClsBuques}}}
        End If
        Dim documento = registro.Documento
        documento.descripcion_estado_documento = DescripcionEstado(documento.estado_documento)
        Dim solicitante = d.Usuarios.First(Function(u) u.nid = documento.nidusuario)
        documento.usuario_Solicitante = New ClsUsuario With {.nid = solicitante.nid, .nombre = solicitante.nombre, .apellido_Paterno = solicitante.apellido_Paterno, .apellido_Materno = solicitante.apellido_Materno}
        Return documento
    End Function
#End Region

#Region "Flujo"
    Public Sub AsignaDocumento(ByVal nid As String, ByVal nidempresa As String, ByVal nidusuario As String, ByVal usuario As ClsValidaUsuario)
        Dim d = LeerDatos()
        ValidaUsuario(d, usuario)
        ValidaUsuario(d, New ClsValidaUsuario With {.nidempresa = nidempresa, .nidusuario = nidusuario})
        Dim almacen = LeerAlmacen()
        Dim registro = Buscar(almacen, nid)
        registro.asignadoEmpresa = nidempresa
        registro.asignadoUsuario = nidusuario
        GuardarAlmacen(almacen)
    End Sub

    ''' <summary>Who holds the document now (empty fields while nobody does).</summary>
    Public Function UsuarioAsignado(ByVal nid As String) As ClsValidaUsuario
        Dim registro = Buscar(LeerAlmacen(), nid)
        Return New ClsValidaUsuario With {.nidempresa = registro.asignadoEmpresa, .nidusuario = registro.asignadoUsuario}
    End Function

    ''' <summary>Records the signer's digest of a saved, unsigned document; it becomes signed.</summary>
    Public Function RegistraFirma(ByVal nid As String, ByVal digesto As String, ByVal usuario As ClsValidaUsuario) As String
        Dim d = LeerDatos()
        Dim firmante = ValidaUsuario(d, usuario)
        Dim almacen = LeerAlmacen()
        Dim registro = Buscar(almacen, nid)
        If registro.Documento.estado_documento <> GUARDADO_NO_FIRMADO Then Throw New InvalidOperationException("Solo se firma un documento guardado sin firmar")
        registro.firma = "Firmado digitalmente por " & NombreCompleto(firmante) & " el " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & ", SHA-256: " & digesto
        registro.Documento.estado_documento = GUARDADO_FIRMADO
        registro.Documento.nidestado_documento = GUARDADO_FIRMADO
        GuardarAlmacen(almacen)
        Return registro.firma
    End Function

    ''' <summary>The signature's text, "" while the document is unsigned.</summary>
    Public Function FirmaDocumento(ByVal nid As String) As String
        Return If(Buscar(LeerAlmacen(), nid).firma, "")
    End Function

    ''' <summary>Moves a signed document on to approved; answers the new state.</summary>
    Public Function AvanzaFlujo(ByVal nid As String, ByVal usuario As ClsValidaUsuario) As Integer
        ValidaUsuario(LeerDatos(), usuario)
        Dim almacen = LeerAlmacen()
        Dim registro = Buscar(almacen, nid)
        If registro.Documento.estado_documento <> GUARDADO_FIRMADO Then Throw New InvalidOperationException("El documento no tiene un paso siguiente en su flujo")
        registro.Documento.estado_documento = APROBADO
        registro.Documento.nidestado_documento = APROBADO
        GuardarAlmacen(almacen)
        Return APROBADO
    End Function

    ''' <summary>Rejects a document not yet approved and records an unanswered message for it.</summary>
    Public Sub RechazaDocumento(ByVal nid As String, ByVal usuario As ClsValidaUsuario)
        Dim d = LeerDatos()
        Dim quien = ValidaUsuario(d, usuario)
        Dim almacen = LeerAlmacen()
        Dim registro = Buscar(almacen, nid)
        If registro.Documento.estado_documento = APROBADO OrElse registro.Documento.estado_documento = RECHAZADO Then Throw New InvalidOperationException("El documento ya no puede rechazarse")
        registro.Documento.estado_documento = RECHAZADO
        registro.Documento.nidestado_documento = RECHAZADO
        registro.mensajes.Add("Documento " & registro.Documento.codigo_de_documento & " rechazado por " & NombreCompleto(quien) & " el " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))
        GuardarAlmacen(almacen)
    End Sub

    Public Function MensajesSinResponder(ByVal nid As String) As String()
        Return Buscar(LeerAlmacen(), nid).mensajes.ToArray()
    End Function
#End Region

#Region "Almacén"
    Private Shared Function NombreCompleto(ByVal u As ClsUsuario) As String
        Return u.nombre & " " & u.apellido_Paterno & " " & u.apellido_Materno
    End Function

    Private Shared Function ValidaUsuario(ByVal d As DatosServicio, ByVal usuario As ClsValidaUsuario) As ClsUsuario
        Dim u = If(usuario Is Nothing, Nothing, d.Usuarios.FirstOrDefault(Function(x) x.nid = usuario.nidusuario AndAlso x.nidempresa = usuario.nidempresa))
        If u Is Nothing Then Throw New UnauthorizedAccessException("Usuario desconocido")
        Return u
    End Function

    ''' <summary>PCifrado must be the nid encrypted with the key: AES over SHA-256 of the key, its IV first, in Base64.</summary>
    Private Shared Sub ValidaCifrado(ByVal clave As String, ByVal cifrado As ClsCifrado, ByVal nid As String)
        Dim texto As String = Nothing
        Try
            Dim datos = Convert.FromBase64String(cifrado.PCifrado)
            Using aes As Aes = Aes.Create(), sha As SHA256 = SHA256.Create()
                aes.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(clave))
                aes.IV = datos.Take(16).ToArray()
                texto = Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(datos, 16, datos.Length - 16))
            End Using
        Catch ex As Exception
        End Try
        If texto <> nid Then Throw New UnauthorizedAccessException("Cifrado inválido para el documento " & nid)
    End Sub

    ''' <summary>What the service keeps is its own copy, as a message on the wire would give it.</summary>
    Private Shared Function Copia(Of T)(ByVal valor As T) As T
        Dim serializador As New XmlSerializer(GetType(T))
        Using memoria As New MemoryStream
            serializador.Serialize(memoria, valor)
            memoria.Position = 0
            Return CType(serializador.Deserialize(memoria), T)
        End Using
    End Function

    Private Shared Function Buscar(ByVal almacen As AlmacenDocumentos, ByVal nid As String) As RegistroDocumento
        Dim registro = almacen.Documentos.FirstOrDefault(Function(r) r.Documento.nid = nid)
        If registro Is Nothing Then Throw New ArgumentException("Documento desconocido: " & nid)
        Return registro
    End Function

    Private Shared Function LeerDatos() As DatosServicio
        Dim ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSEDIV2ControlEJB.datos.xml")
        Using f = File.OpenRead(ruta)
            Return CType(New XmlSerializer(GetType(DatosServicio)).Deserialize(f), DatosServicio)
        End Using
    End Function

    Private Shared ReadOnly Property RutaAlmacen As String
        Get
            Dim ruta = Environment.GetEnvironmentVariable("WSEDIV2_DOCUMENTOS")
            Return If(String.IsNullOrEmpty(ruta), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "documentos.xml"), ruta)
        End Get
    End Property

    Private Shared Function LeerAlmacen() As AlmacenDocumentos
        If Not File.Exists(RutaAlmacen) Then Return New AlmacenDocumentos
        Using f = File.OpenRead(RutaAlmacen)
            Return CType(New XmlSerializer(GetType(AlmacenDocumentos)).Deserialize(f), AlmacenDocumentos)
        End Using
    End Function

    Private Shared Sub GuardarAlmacen(ByVal almacen As AlmacenDocumentos)
        Using f = File.Create(RutaAlmacen)
            Call New XmlSerializer(GetType(AlmacenDocumentos)).Serialize(f, almacen)
        End Using
    End Sub
#End Region
End Class

''' <summary>The contents of WSEDIV2ControlEJB.datos.xml.</summary>
Public Class DatosServicio
    Public Control As ClsControlMensajes
    Public Empresas As New List(Of Empresa)
    Public Usuarios As New List(Of ClsUsuario)
    Public Avisos As New List(Of ClsAvisoArribo)
End Class

Public Class Empresa
    Public nid As String
    Public nombre As String
    Public prefijo As String
End Class

''' <summary>One stored document with what the service keeps beside it.</summary>
Public Class RegistroDocumento
    Public Documento As ClsDocumento
    Public nidempresaDestino As String
    Public asignadoEmpresa As String
    Public asignadoUsuario As String
    Public firma As String
    Public mensajes As New List(Of String)
End Class

Public Class AlmacenDocumentos
    Public Documentos As New List(Of RegistroDocumento)
End Class
