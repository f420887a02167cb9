''' <summary>The service's control answers: the answer that means yes and the keys of the document ids.</summary>
Public Class clControlMensajes
    Public RespuestaCorrecta As String
    Public CifradoDocumento As String
    Public CifradoDocumentoPlaneacion As String

    ''' <summary>A new instance holding the answers as the service gives them now.</summary>
    Public Function ActualizaControlMensajes() As clControlMensajes
        Dim respuesta = Mod_valmelix.WS_WSEDIV2ControlEJB.ControlMensajes()
        Return New clControlMensajes With {.RespuestaCorrecta = respuesta.RespuestaCorrecta, .CifradoDocumento = respuesta.CifradoDocumento, .CifradoDocumentoPlaneacion = respuesta.CifradoDocumentoPlaneacion}
    End Function
End Class
