''' <summary>
''' The start: signs the user in with the login of the first argument and opens a new permit, or
''' with a second argument the stored permit of that nid, in the state that the service holds for it.
''' </summary>
Module Inicio

    Sub Main(ByVal args As String())
        Dim forma = AbrirPermiso(args)
        If forma IsNot Nothing Then Application.Run(forma)
    End Sub

    Function AbrirPermiso(ByVal args As String()) As documentoCapitaniaPermisoMovimiento
        If args.Length = 0 OrElse Not MdlGeneralesEX.Mod_valmelix.IniciarSesion(args(0)) Then
            MsgBox("Usuario desconocido: indique un usuario registrado como primer argumento")
            Return Nothing
        End If
        Dim forma As New documentoCapitaniaPermisoMovimiento
        If args.Length < 2 Then
            forma.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.MOVIMIENTO_CAPITANIA,
                       MdlGeneralesEX.mdlGenerales.enumRolesUsuario.CAPTURISTA_AGENCIA_NAVIERA, 0, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.NUEVO)
        Else
            Dim nid = CInt(args(1))
            MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes = New MdlGeneralesEX.clControlMensajes().ActualizaControlMensajes()
            Dim cifrado As New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)}
            Dim documento = MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario, cifrado)
            forma.Init(documento.estado_documento, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.MOVIMIENTO_CAPITANIA,
                       MdlGeneralesEX.mdlGenerales.enumRolesUsuario.CAPTURISTA_AGENCIA_NAVIERA, nid, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.NINGUNO)
        End If
        Return forma
    End Function

End Module
