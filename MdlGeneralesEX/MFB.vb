''' <summary>What every document form offers to the shared document logic.</summary>
Public Interface MFB
    Function actualizacionDeDocumento() As Boolean
    Sub habilitarDeshabilitarCaptura()
    Function ValidaCampos() As Integer
    Sub EnlazarControles()
End Interface
