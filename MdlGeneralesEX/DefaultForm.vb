''' <summary>
''' Base of the document forms: the toolbar docked at the top and the error marks of the fields.
''' The newest document form is the one whose toolbar habilitaBotonesPorEstado sets.
''' </summary>
Public Class DefaultForm
    Inherits Form

    Protected Friend WithEvents BarraSuperior1 As Barra.BarraSuperior
    Protected Friend errorProviderForm As ErrorProvider
    Public pTipoRolDocumento As mdlGenerales.enumRolesUsuario

    Public Sub New()
        BarraSuperior1 = New Barra.BarraSuperior With {.Name = "BarraSuperior1", .Dock = DockStyle.Top}
        errorProviderForm = New ErrorProvider With {.ContainerControl = Me}
        Controls.Add(BarraSuperior1)
        gFormaDocumento = Me
    End Sub

    ''' <summary>Sets the form up for a document state, type and user role.</summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario)
        gEstadoDocumentoActual = penumEstadoDoc
        gTipoDocumento = pTipoDocumento
        Me.pTipoRolDocumento = pTipoRolDocumento
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>Capture is open while the document is in creation or saved unsigned, for a user with the role.</summary>
    Public Overridable Sub habilitarDeshabilitarCaptura()
        habilitaDeshabilitaControles(Me, (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO _
            OrElse gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO) _
            AndAlso tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta))
    End Sub

    Public Sub Salir()
        Me.Close()
    End Sub

End Class
