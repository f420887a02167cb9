''' <summary>
''' Search of the arrival notices that the service holds for the signed-in user's company. Its
''' ShowDialog answers the chosen notice, or Nothing when the user cancels or chooses none.
''' </summary>
Public Class Dialog1

    Private avisos As WSEDIV2ControlEJB.ClsAvisoArribo() = {}

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        avisos = MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.AvisosDeArribo(MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa)
        MostrarAvisos()
    End Sub

    ''' <summary>Lists the notices whose voyage or vessel holds the search text.</summary>
    Private Sub MostrarAvisos() Handles txtBuscar.TextChanged
        Dim texto = txtBuscar.Text.Trim()
        lstAvisos.Items.Clear()
        For Each aviso In avisos
            If aviso.nidviaje.IndexOf(texto, StringComparison.OrdinalIgnoreCase) >= 0 OrElse aviso.nombreBuque.IndexOf(texto, StringComparison.OrdinalIgnoreCase) >= 0 Then
                lstAvisos.Items.Add(New ListViewItem({aviso.nidviaje, aviso.nombreBuque, aviso.bandera, aviso.nidpuertoOrigen, aviso.nidpuertoDestino}) With {.Tag = aviso})
            End If
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click, lstAvisos.DoubleClick
        Me.DialogResult = If(lstAvisos.SelectedItems.Count > 0, DialogResult.OK, DialogResult.Cancel)
        Me.Close()
    End Sub

    Public Shadows Function ShowDialog() As WSEDIV2ControlEJB.ClsAvisoArribo
        If MyBase.ShowDialog() = DialogResult.OK Then Return CType(lstAvisos.SelectedItems(0).Tag, WSEDIV2ControlEJB.ClsAvisoArribo)
        Return Nothing
    End Function

End Class
