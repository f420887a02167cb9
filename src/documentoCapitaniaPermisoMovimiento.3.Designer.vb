Partial Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

End Class
