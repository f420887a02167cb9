Imports System.Security.Cryptography
Imports System.Text
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

''' <summary>The document workflow shared by the document forms, carried out on the control service.</summary>
Public Module mdlGenerales

#Region "Enumeraciones"
    ''' <summary>Numbered as the control service numbers its states.</summary>
    Public Enum enumEstadoDeDocumento
        NULO = 0
        CREACION_DE_DOCUMENTO = 1
        DOCUMENTO_GUARDADO_NO_FIRMADO = 2
        DOCUMENTO_GUARDADO_FIRMADO = 3
        DOCUMENTO_APROBADO = 4
        DOCUMENTO_RECHAZADO = 5
        DOCUMENTO_REASIGNADO = 6
        DOCUMENTO_TERMINADO = 7
        DOCUMENTO_INVALIDADO = 8
        DOCUMENTO_ELABORADO = 9
        ACTUALIZACION_DE_DOCUMENTO = 10
        ACTUALIZADO = 11
    End Enum

    Public Enum enumTipoDocumento
        MOVIMIENTO_CAPITANIA = 1
        DELEGACION_AGENCIA_ADUANAL = 2
        PERMISO_PREVIO = 3
        COMPLEMENTO_PEDIMENTO = 4
    End Enum

    ''' <summary>Numbered as the roles the service gives a user at sign-in.</summary>
    Public Enum enumRolesUsuario
        CAPTURISTA_AGENCIA_NAVIERA = 1
    End Enum

    Public Enum enumAccionesDeDocumento
        NINGUNO = 0
        NUEVO
        GUARDAR
        APROBAR
        RECHAZAR
        IMPRIMIR
        COPIAR
        AUTOASIGNAR
        MENSAJES_SIN_RESPONDER
        REPORTES
    End Enum
#End Region

    Public gobjEJBDocumento As New WSEDIV2ControlEJB.ClsDocumento
    Public gTipoDocumento As enumTipoDocumento
    Public gEstadoDocumentoActual As enumEstadoDeDocumento
    Public gobjParent As Object
    Public gblnHuboCambios As Boolean
    ''' <summary>The newest document form, set as it is created.</summary>
    Public gFormaDocumento As DefaultForm

#Region "Controles"
    ''' <summary>
    ''' Calls accion for every data-entry control of the form, inside group boxes too. It walks a
    ''' copy of each Controls list, since an error mark adds its icon to the control's parent.
    ''' </summary>
    Private Sub ParaCadaControlDeCaptura(ByVal contenedor As Control, ByVal accion As Action(Of Control))
        For Each c As Control In contenedor.Controls.Cast(Of Control)().ToArray()
            If TypeOf c Is UltraTextEditor OrElse TypeOf c Is UltraNumericEditor OrElse TypeOf c Is UltraDateTimeEditor _
                OrElse TypeOf c Is UltraCombo OrElse TypeOf c Is UltraButton Then
                accion(c)
            ElseIf Not TypeOf c Is Barra.BarraSuperior Then
                ParaCadaControlDeCaptura(c, accion)
            End If
        Next
    End Sub

    Public Sub limpiarControles(ByVal forma As Control)
        ParaCadaControlDeCaptura(forma, Sub(c)
                                           If Not TypeOf c Is UltraButton Then CObj(c).Value = Nothing
                                       End Sub)
    End Sub

    Public Sub habilitaDeshabilitaControles(ByVal forma As Control, ByVal blnHabilitar As Boolean)
        ParaCadaControlDeCaptura(forma, Sub(c) c.Enabled = blnHabilitar)
    End Sub

    Public Sub limpiarMensajeroDeError(ByVal forma As Control, ByVal errorProvider As ErrorProvider)
        ParaCadaControlDeCaptura(forma, Sub(c) errorProvider.SetError(c, ""))
    End Sub

    ''' <summary>
    ''' Enables the toolbar buttons that the state allows a user with the role: Grabar while the
    ''' document is in creation, saved unsigned or being updated; Aprobar and Rechazar while it is
    ''' saved unsigned; Imprimir once it is stored and not rejected; Nuevo and Cerrar always. Without
    ''' the role, only Imprimir and Cerrar.
    ''' </summary>
    Public Sub habilitaBotonesPorEstado(ByVal estado As enumEstadoDeDocumento, ByVal rol As enumRolesUsuario, ByVal tipo As enumTipoDocumento, ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
        Dim barra = gFormaDocumento.BarraSuperior1
        Dim conRol = tieneElRolUsuario(rol).Equals(PAR_ControlMensajes.RespuestaCorrecta)
        barra.tlbarBtnGrabar.Enabled = conRol AndAlso (estado = enumEstadoDeDocumento.CREACION_DE_DOCUMENTO _
            OrElse estado = enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO OrElse estado = enumEstadoDeDocumento.ACTUALIZACION_DE_DOCUMENTO)
        barra.tlbarBtnAprobar.Enabled = conRol AndAlso estado = enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO
        barra.tlbarBtnRechazar.Enabled = barra.tlbarBtnAprobar.Enabled
        barra.tlbarBtnImpresion.Enabled = estado <> enumEstadoDeDocumento.CREACION_DE_DOCUMENTO AndAlso estado <> enumEstadoDeDocumento.NULO _
            AndAlso estado <> enumEstadoDeDocumento.DOCUMENTO_RECHAZADO
        barra.tlbarBtnNuevo.Enabled = conRol
        barra.tlbarBtnCerrar.Enabled = True
    End Sub
#End Region

#Region "Permisos"
    ''' <summary>PAR_ControlMensajes.RespuestaCorrecta when the signed-in user holds the role.</summary>
    Public Function tieneElRolUsuario(ByVal rol As enumRolesUsuario) As String
        If Array.IndexOf(PAR_ValidaUsuario.roles, CInt(rol)) >= 0 Then Return PAR_ControlMensajes.RespuestaCorrecta
        Return "SIN_ROL"
    End Function

    ''' <summary>Members of the port authority (company "10") do not create documents.</summary>
    Public Function validaPermisoDeCreacion(ByVal tipo As enumTipoDocumento) As Boolean
        Return PAR_ValidaUsuario.nidempresa <> "10"
    End Function
#End Region

#Region "Servicio"
    ''' <summary>The signed-in user's credentials, or another user's of the same form.</summary>
    Private Function Credencial(Optional ByVal nidempresa As String = "", Optional ByVal nidusuario As String = "") As WSEDIV2ControlEJB.ClsValidaUsuario
        If nidempresa = "" AndAlso nidusuario = "" Then Return New WSEDIV2ControlEJB.ClsValidaUsuario With {.nidempresa = PAR_ValidaUsuario.nidempresa, .nidusuario = PAR_ValidaUsuario.nidusuario}
        Return New WSEDIV2ControlEJB.ClsValidaUsuario With {.nidempresa = nidempresa, .nidusuario = nidusuario}
    End Function

    ''' <summary>AES over the SHA-256 of the key, with a new IV put before the cipher text, in Base64.</summary>
    Public Function Encriptado(ByVal clave As String, ByVal texto As String) As String
        Using aes As Aes = Aes.Create(), sha As SHA256 = SHA256.Create()
            aes.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(clave))
            aes.GenerateIV()
            Dim datos = Encoding.UTF8.GetBytes(texto)
            Dim cifrado = aes.CreateEncryptor().TransformFinalBlock(datos, 0, datos.Length)
            Return Convert.ToBase64String(aes.IV.Concat(cifrado).ToArray())
        End Using
    End Function

    ''' <summary>Registers the current document's header for the receiving company and keeps its nid and code.</summary>
    Public Sub obtenerCodigoDeDocumento(ByVal nidempresaDestino As String)
        Try
            Dim registrado = WS_WSEDIV2ControlEJB.RegistraDocumento(gobjEJBDocumento, nidempresaDestino, Credencial())
            gobjEJBDocumento.nid = registrado.nid
            gobjEJBDocumento.codigo_de_documento = registrado.codigo_de_documento
        Catch ex As Exception
            gobjEJBDocumento.nid = Nothing
        End Try
    End Sub

    ''' <summary>Assigns the current document to the user; "" and "" mean the signed-in user.</summary>
    Public Function Autoasignar(ByVal nidempresa As String, ByVal nidusuario As String) As Boolean
        Try
            Dim usuario = Credencial(nidempresa, nidusuario)
            WS_WSEDIV2ControlEJB.AsignaDocumento(gobjEJBDocumento.nid, usuario.nidempresa, usuario.nidusuario, Credencial())
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>True when the signed-in user holds the current document; pblnAvisar tells when another does.</summary>
    Public Function validaAutoAsignacion(ByVal pblnAvisar As Boolean) As Boolean
        Try
            Dim asignado = WS_WSEDIV2ControlEJB.UsuarioAsignado(gobjEJBDocumento.nid)
            If asignado.nidempresa = PAR_ValidaUsuario.nidempresa AndAlso asignado.nidusuario = PAR_ValidaUsuario.nidusuario Then Return True
            If pblnAvisar Then MsgBox("El documento esta asignado a otro usuario")
        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>Signs the current document: the SHA-256 digest of its permit's values and of the signer.</summary>
    Public Function firmarDocumentoDigitalmente() As Boolean
        Try
            Dim permiso = gobjEJBDocumento.captpermisomovimiento(0)
            Dim valores As New StringBuilder
            For Each campo In GetType(WSEDIV2ControlEJB.ClsCaptPermisoMovimiento).GetFields()
                If campo.FieldType Is GetType(String) Then valores.Append(campo.Name).Append("=").Append(campo.GetValue(permiso)).Append("|")
            Next
            valores.Append(PAR_ValidaUsuario.nidempresa).Append("|").Append(PAR_ValidaUsuario.nidusuario)
            Using sha As SHA256 = SHA256.Create()
                Dim digesto = BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(valores.ToString()))).Replace("-", "")
                WS_WSEDIV2ControlEJB.RegistraFirma(gobjEJBDocumento.nid, digesto, Credencial())
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>The signature's text for the report: signer, date and digest.</summary>
    Public Function firmaReportes() As String
        Return WS_WSEDIV2ControlEJB.FirmaDocumento(gobjEJBDocumento.nid)
    End Function

    ''' <summary>Moves the current document on to its next step (signed, then approved).</summary>
    Public Function ControlDeFlujos(ByVal nidempresa As String, ByVal nidusuario As String) As Boolean
        Try
            gobjEJBDocumento.estado_documento = WS_WSEDIV2ControlEJB.AvanzaFlujo(gobjEJBDocumento.nid, Credencial(nidempresa, nidusuario))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub RechazarDocumento()
        Try
            WS_WSEDIV2ControlEJB.RechazaDocumento(gobjEJBDocumento.nid, Credencial())
            gobjEJBDocumento.estado_documento = enumEstadoDeDocumento.DOCUMENTO_RECHAZADO
            gEstadoDocumentoActual = enumEstadoDeDocumento.DOCUMENTO_RECHAZADO
        Catch ex As Exception
            MsgBox("El documento no pudo ser rechazado: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Shows the document's unanswered messages, or that there are none.</summary>
    Public Sub mostrarIncidencias(ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
        Try
            Dim mensajes = WS_WSEDIV2ControlEJB.MensajesSinResponder(documento.nid)
            If mensajes.Length = 0 Then
                MsgBox("El documento no tiene mensajes sin responder")
            Else
                MsgBox(String.Join(vbNewLine, mensajes), MsgBoxStyle.Information, "Mensajes sin responder")
            End If
        Catch ex As Exception
            MsgBox("No se pudieron consultar los mensajes: " & ex.Message)
        End Try
    End Sub
#End Region

End Module
