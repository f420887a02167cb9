' Stand-in for the data classes of the port's document control web service (WSEDIV2ControlEJB).
' Only the members that the project uses; all of them are plain public fields so that the service
' stand-in can keep them in its XML store.

Public Class ClsDocumento
    Public nid As String
    Public codigo_de_documento As String
    Public tipodocumento As Integer
    Public nidempresa As String
    Public nidusuario As String
    Public fechacreacion As String
    Public estado_documento As Integer
    Public nidestado_documento As Integer
    Public descripcion_estado_documento As String
    Public descripcion As String
    Public asunto As String
    Public usuario_Solicitante As ClsUsuario
    Public captpermisomovimiento() As ClsCaptPermisoMovimiento
    Public documentoAduanaMultiple() As AduanaMultipleDocumento
    Public relacion_Archivos() As String
End Class

Public Class ClsCaptPermisoMovimiento
    Public niddocumento As String
    Public bandera As String
    Public caladopopa As String
    Public caladoproa As String
    Public capitan As String
    Public desmovimiento As String
    Public eslora As String
    Public fechamovimiento As String
    Public imo As String
    Public manga As String
    Public puertoprocedencia As String
    Public puertoregistro As String
    Public toneladasbrutas As String
    Public toneladasnetas As String
    Public nombre_Buque As String
    Public naviera As String
    Public muelle_origen As String
    Public muelle_destino As String
    Public viaje As ClsViajes
    Public buque As ClsBuques
End Class

Public Class ClsViajes
    Public vid As String
End Class

Public Class ClsBuques
    Public nombre As String
    Public nid As String
End Class

''' <summary>A user of the system, as the requesting user of a document and as the answer of the sign-in.</summary>
Public Class ClsUsuario
    Public nid As String
    Public login As String
    Public nombre As String
    Public apellido_Paterno As String
    Public apellido_Materno As String
    Public nidempresa As String
    Public nombreEmpresa As String
    Public roles() As Integer
End Class

Public Class ClsCifrado
    Public PCifrado As String
End Class

Public Class ClsValidaUsuario
    Public nidusuario As String
    Public nidempresa As String
End Class

Public Class ClsAvisoArribo
    Public nidempresa As String
    Public nidviaje As String
    Public nidbuque As String
    Public nombreBuque As String
    Public bandera As String
    Public calado As String
    Public trb As String
    Public trn As String
    Public manga As String
    Public eslora As String
    Public nidpuertoOrigen As String
    Public nidpuertoDestino As String
End Class

Public Class AduanaMultipleDocumento
    Public finicioOperacion As String
    Public aduanaMultipleEmpresas() As String
End Class

''' <summary>The control answers and encryption keys that the service hands to its clients.</summary>
Public Class ClsControlMensajes
    Public RespuestaCorrecta As String
    Public CifradoDocumento As String
    Public CifradoDocumentoPlaneacion As String
End Class
