' Selects all of txtIMO's text on every mouse click, so typing replaces it.
Partial Public Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm

    Private Sub txtIMO_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtIMO.MouseClick

        Me.txtIMO.SelectAll()

    End Sub

End Class
