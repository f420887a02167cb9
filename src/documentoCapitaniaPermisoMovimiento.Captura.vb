' Captures, saves, reloads and prints a vessel movement permit kept in the shared
' gobjEJBDocumento, whose permit entry at index 0 mirrors the form's controls. CrearDocumento
' fills the document header and sends a new permit to the control web service with code "I", while
' actualizacionDeDocumento rewrites that entry, sends it with "U" and reloads it. obtenerDocumento
' replaces the shared document with the service's copy and refills the controls, and
' imprimirDocumento reloads through it before filling a Crystal report. Each service call takes
' the shared credential object and a cipher built from the document nid. Option Compare Text makes
' the string comparisons below ignore case.
Option Compare Text

Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports Infragistics.Win.UltraWinEditors
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win
Imports MdlGeneralesEX
Imports Barra
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing

Partial Public Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

#Region "Creacion de captura "
    ''' <summary>
    ''' Returns True only when the header has a nid and the insert call returns without throwing;
    ''' the service's reply is not inspected. The header fields are set before
    ''' obtenerCodigoDeDocumento and Autoasignar run, and the nid is tested only after both calls.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim pblnRes As Boolean = False
        Try
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario
            ' Stored as text in a 24-hour, zero-padded pattern, so a creation time of 2:07:09 PM
            ' becomes "14:07:09" after the date part; the movement date below uses the same
            ' pattern.
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            obtenerCodigoDeDocumento("10")
            Autoasignar(MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa, MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario)
            If gobjEJBDocumento.nid <> "" Then
                ' ReDim without Preserve leaves a one-element array, so any permit already held is
                ' dropped and index 0 is the only entry the other methods read.
                ReDim gobjEJBDocumento.captpermisomovimiento(0)
                gobjEJBDocumento.captpermisomovimiento(0) = New WSEDIV2ControlEJB.ClsCaptPermisoMovimiento
                gobjEJBDocumento.captpermisomovimiento(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.captpermisomovimiento(0).bandera = txtBandera.Value
                gobjEJBDocumento.captpermisomovimiento(0).caladopopa = txtcalado_popa.Value
                gobjEJBDocumento.captpermisomovimiento(0).caladoproa = txtcalado_proa.Value
                gobjEJBDocumento.captpermisomovimiento(0).capitan = txtCapitan.Text
                gobjEJBDocumento.captpermisomovimiento(0).desmovimiento = txtDesc.Text
                gobjEJBDocumento.captpermisomovimiento(0).eslora = txtEslora.Value
                gobjEJBDocumento.captpermisomovimiento(0).fechamovimiento = Format(txtFechaMovimiento.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisomovimiento(0).imo = txtIMO.Value
                gobjEJBDocumento.captpermisomovimiento(0).manga = txtManga.Value
                gobjEJBDocumento.captpermisomovimiento(0).puertoprocedencia = txtPuertoProcedencia.Text
                gobjEJBDocumento.captpermisomovimiento(0).puertoregistro = txtPuertoDestino.Text
                gobjEJBDocumento.captpermisomovimiento(0).toneladasbrutas = txtTRB.Value
                gobjEJBDocumento.captpermisomovimiento(0).toneladasnetas = txtTRN.Value
                gobjEJBDocumento.captpermisomovimiento(0).nombre_Buque = nombreBuque.Text
                gobjEJBDocumento.captpermisomovimiento(0).naviera = txtconsignataria.Text
                gobjEJBDocumento.captpermisomovimiento(0).muelle_origen = txtMuelleOrigen.Value
                gobjEJBDocumento.captpermisomovimiento(0).muelle_destino = txtMuelleDestino.Value
                Dim viaje As New WSEDIV2ControlEJB.ClsViajes
                ' An empty voyage box leaves the permit's viaje as the new permit object has it.
                If txtviaje.Text <> "" Then
                    viaje.vid = txtviaje.Value
                    gobjEJBDocumento.captpermisomovimiento(0).viaje = viaje

                End If
                ' Unlike the voyage, the vessel reference is attached on every insert, taking the
                ' name and nid text as they stand, even when they are empty.
                Dim buque As New WSEDIV2ControlEJB.ClsBuques
                buque.nombre = nombreBuque.Text
                buque.nid = txtnidbuque.Text
                gobjEJBDocumento.captpermisomovimiento(0).buque = buque

                Dim objCifrado1 As New WSEDIV2ControlEJB.ClsCifrado
                ' The cipher comes from the document nid with the document key; obtenerDocumento
                ' uses the planning key for its lookup instead.
                objCifrado1.PCifrado = Encriptado(MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)
                ' The service call receives the shared credential object, so it must hold the current
                ' user before the call.
                MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa
                MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario

                ' The "I" code here and the "U" code in actualizacionDeDocumento are what tell the
                ' two sends apart; both pass the same permit shape, credential object and cipher.
                MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.CaptPermisoMovimientoDocumento(gobjEJBDocumento.captpermisomovimiento(0), "I", MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario, objCifrado1)
                pblnRes = True
            Else
                ' Without a nid nothing is sent: the form's state is set to ACTUALIZADO and the
                ' caller gets False.
                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ACTUALIZADO
                pblnRes = False
            End If
            Return pblnRes
        Catch ex As Exception
            Return False
        End Try


    End Function
#End Region


    ''' <summary>
    ''' Reloads the document from the service before reading the controls, so the report shows the
    ''' stored values rather than unsaved edits. It then opens a report viewer with one parameter
    ''' per field, plus the signature.
    ''' </summary>
    Public Sub imprimirDocumento()
        Try
            Dim objFrmImp As New FormaDeImpresion
            Dim objRepMov As New CrMovimiento
            PAR_DIRECTORIOROOT = Application.StartupPath

            obtenerDocumento(gobjEJBDocumento.nid)

            objRepMov.SetParameterValue("bandera", txtBandera.Text)
            objRepMov.SetParameterValue("codigoDocumento", txtCodigo.Text)

            objRepMov.SetParameterValue("fechaCreacion", dtpFechaDeCreacion.Text)

            objRepMov.SetParameterValue("nombreBuque", nombreBuque.Text)
            objRepMov.SetParameterValue("bandera", txtBandera.Text)
            objRepMov.SetParameterValue("consignataria", txtconsignataria.Text)
            objRepMov.SetParameterValue("capitan", txtCapitan.Text)
            ' The applicant's three name parts are upper-cased and joined with single spaces; if
            ' any part is Nothing, ToString throws and the generic message below is shown instead
            ' of the report.
            objRepMov.SetParameterValue("usuarioSolicitante", gobjEJBDocumento.usuario_Solicitante.nombre.ToString.ToUpper & " " & _
                                        gobjEJBDocumento.usuario_Solicitante.apellido_Paterno.ToString.ToUpper & " " & _
                                        gobjEJBDocumento.usuario_Solicitante.apellido_Materno.ToString.ToUpper)
            ' The applicant company comes from the logged-in session, not from the stored
            ' document.
            objRepMov.SetParameterValue("empresaSolicitante", MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.NEmpresa)
            objRepMov.SetParameterValue("fechamovimiento", txtFechaMovimiento.Text)
            ' Numeric fields pass the editor's Value and text fields pass Text; the docks pass
            ' Text here, although the permit stores their Value.
            objRepMov.SetParameterValue("trb", txtTRB.Value)
            objRepMov.SetParameterValue("trn", txtTRN.Value)
            objRepMov.SetParameterValue("caladoProa", txtcalado_proa.Value)
            objRepMov.SetParameterValue("caladoPopa", txtcalado_popa.Value)
            objRepMov.SetParameterValue("imo", txtIMO.Value)
            objRepMov.SetParameterValue("eslora", txtEslora.Value)
            objRepMov.SetParameterValue("manga", txtManga.Value)
            objRepMov.SetParameterValue("puertoProcedencia", txtPuertoProcedencia.Text)
            objRepMov.SetParameterValue("puertoregistro", txtPuertoDestino.Text)
            objRepMov.SetParameterValue("muelleorigen", txtMuelleOrigen.Text)
            objRepMov.SetParameterValue("muelledestino", txtMuelleDestino.Text)
            objRepMov.SetParameterValue("desc", txtDesc.Text)

            objRepMov.SetParameterValue("ExpedienteFirma", firmaReportes())

            ' Show is non-modal, so this method returns while the report is still open.
            objFrmImp.CrystalReportViewer1.ReportSource = objRepMov

            objFrmImp.Show()

        Catch ex As Exception
            ' Every failure in loading or filling the report ends here with one fixed message, and
            ' the exception detail is not shown.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub
    ''' <summary>
    ''' Fills the vessel fields from the arrival notice returned by Dialog1. A Nothing result leaves
    ''' them as they were, but the fields are still locked and focus still moves to the captain.
    ''' </summary>
    Private Sub buscaAvisoArribo_Click(sender As Object, e As EventArgs) Handles buscaAvisoArribo.Click
        Dim dg As New Dialog1
        Dim aviso As WSEDIV2ControlEJB.ClsAvisoArribo
        aviso = dg.ShowDialog()
        If Not aviso Is Nothing Then
            Me.txtviaje.Text = aviso.nidviaje
            Me.txtnidbuque.Text = aviso.nidbuque
            Me.txtBandera.Text = aviso.bandera
            ' The notice carries a single draught, so bow and stern get the same value.
            Me.txtcalado_proa.Value = aviso.calado
            Me.txtcalado_popa.Value = aviso.calado
            Me.txtTRB.Text = aviso.trb
            Me.txtTRN.Text = aviso.trn

            ' The agency is the logged-in company's name, not a value from the notice.
            Me.txtconsignataria.Text = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.NEmpresa
            Me.nombreBuque.Text = aviso.nombreBuque
            ' The ports take the notice's port nids through Value, while saving and loading go
            ' through Text.
            Me.txtPuertoProcedencia.Value = aviso.nidpuertoOrigen
            Me.txtPuertoDestino.Value = aviso.nidpuertoDestino
            Me.txtManga.Value = aviso.manga
            Me.txtEslora.Value = aviso.eslora

        End If
        deshabilitaDatosViaje()
        txtCapitan.Focus()
    End Sub
    ''' <summary>
    ''' Locks each of the five voyage fields that holds non-blank text. A field holding only spaces
    ''' counts as empty and stays editable. ReadOnly is never cleared here, so a locked field stays
    ''' locked for the life of the form.
    ''' </summary>
    Public Sub deshabilitaDatosViaje()
        If Me.nombreBuque.Text.Trim.Length > 0 Then
            Me.nombreBuque.ReadOnly = True
        End If
        If Me.txtconsignataria.Text.Trim.Length > 0 Then
            Me.txtconsignataria.ReadOnly = True
        End If
        If Me.txtBandera.Text.Trim.Length > 0 Then
            Me.txtBandera.ReadOnly = True
        End If
        If Me.txtPuertoProcedencia.Text.Trim.Length > 0 Then
            Me.txtPuertoProcedencia.ReadOnly = True
        End If
        If Me.txtPuertoDestino.Text.Trim.Length > 0 Then
            Me.txtPuertoDestino.ReadOnly = True
        End If
    End Sub
#Region "Herramientas de documento"
    ''' <summary>
    ''' Sends the edited permit with code "U" and then always reloads it, so after a failed call the
    ''' controls return to the stored values and the user's edits are lost. Service and conversion
    ''' failures each show a message and return False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements MdlGeneralesEX.MFB.actualizacionDeDocumento
        Dim pblnRes As Boolean = False
        Try

            ' Writes into the permit already held at index 0, so a document must have been created
            ' or loaded first. If it is missing, the outer Catch returns False with no message.
            gobjEJBDocumento.captpermisomovimiento(0).niddocumento = gobjEJBDocumento.nid
            ' Fields are copied with the same Text or Value choice as in CrearDocumento, so a
            ' change to one list must be mirrored in the other.
            gobjEJBDocumento.captpermisomovimiento(0).bandera = txtBandera.Value
            gobjEJBDocumento.captpermisomovimiento(0).caladopopa = txtcalado_popa.Value
            gobjEJBDocumento.captpermisomovimiento(0).caladoproa = txtcalado_proa.Value
            gobjEJBDocumento.captpermisomovimiento(0).capitan = txtCapitan.Text
            gobjEJBDocumento.captpermisomovimiento(0).desmovimiento = txtDesc.Text
            gobjEJBDocumento.captpermisomovimiento(0).eslora = txtEslora.Value
            gobjEJBDocumento.captpermisomovimiento(0).fechamovimiento = Format(txtFechaMovimiento.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisomovimiento(0).imo = txtIMO.Value
            gobjEJBDocumento.captpermisomovimiento(0).manga = txtManga.Value
            gobjEJBDocumento.captpermisomovimiento(0).puertoprocedencia = txtPuertoProcedencia.Text
            gobjEJBDocumento.captpermisomovimiento(0).puertoregistro = txtPuertoDestino.Text
            gobjEJBDocumento.captpermisomovimiento(0).toneladasbrutas = txtTRB.Value
            gobjEJBDocumento.captpermisomovimiento(0).toneladasnetas = txtTRN.Value
            gobjEJBDocumento.captpermisomovimiento(0).nombre_Buque = nombreBuque.Text
            gobjEJBDocumento.captpermisomovimiento(0).naviera = txtconsignataria.Text
            gobjEJBDocumento.captpermisomovimiento(0).muelle_origen = txtMuelleOrigen.Value
            gobjEJBDocumento.captpermisomovimiento(0).muelle_destino = txtMuelleDestino.Value
            ' The vessel's nid is known only once an arrival notice has been chosen on this form, so
            ' without one the voyage and vessel references keep the values last loaded.
            If txtnidbuque.Text <> "" Then
                gobjEJBDocumento.captpermisomovimiento(0).viaje = New WSEDIV2ControlEJB.ClsViajes With {.vid = txtviaje.Value}
                gobjEJBDocumento.captpermisomovimiento(0).buque = New WSEDIV2ControlEJB.ClsBuques With {.nombre = nombreBuque.Text, .nid = txtnidbuque.Text}
            End If


            Dim objValidacionUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
            Try
                objValidacionUsuario.nidempresa = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa
                objValidacionUsuario.nidusuario = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario
                If Not objValidacionUsuario Is Nothing Then

                    Try
                        objCifrado.PCifrado = Encriptado(MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)
                        ' PAR_ClsValidaUsuario is sent with whatever company and user an earlier
                        ' create or load wrote into it.
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.CaptPermisoMovimientoDocumento(gobjEJBDocumento.captpermisomovimiento(0), "U", MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario, objCifrado)
                        pblnRes = True
                    Catch ex As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & "Código:" & "clDocumento(2)")
                    End Try

                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & "Código:" & "clDocumento(2)")
                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & "Código:" & "clDocumento(2)")
            End Try
            ' Runs after both success and failure, before the reload.
            habilitarDeshabilitarCaptura()
            ' The reload replaces gobjEJBDocumento with the service's copy and refills every
            ' control.
            obtenerDocumento(gobjEJBDocumento.nid)
            Return pblnRes
        Catch ex As Exception
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Replaces the whole shared document with the service's copy for nid and writes its header and
    ''' first permit entry into the controls. A failure shows the exception message and leaves the
    ''' controls filled only up to the failing line.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
        Try
            EnlazarControles()
            ' The lookup cipher uses the planning key, unlike the document key used when a permit
            ' is sent.
            objCifrado.PCifrado = Encriptado(MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            ' The shared credential object is refreshed first because it is passed to the service
            ' as it stands.
            MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa
            MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario
            ' Assigning the reply replaces gobjEJBDocumento, so any unsent edits held in it are
            ' discarded.
            gobjEJBDocumento = MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario, objCifrado)
            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            Me.txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & _
                                            gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & _
                                            gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' The nid is taken from the permit entry, so a reply with no permit at index 0 throws
            ' here after the header fields are already shown.
            gobjEJBDocumento.nid = gobjEJBDocumento.captpermisomovimiento(0).niddocumento
            txtFechaMovimiento.Value = gobjEJBDocumento.captpermisomovimiento(0).fechamovimiento
            ' The null-conditional read leaves the voyage box empty when the permit has no voyage,
            ' instead of throwing.
            txtviaje.Text = gobjEJBDocumento.captpermisomovimiento(0).viaje?.vid
            nombreBuque.Text = gobjEJBDocumento.captpermisomovimiento(0).nombre_Buque
            txtBandera.Value = gobjEJBDocumento.captpermisomovimiento(0).bandera
            txtconsignataria.Text = gobjEJBDocumento.captpermisomovimiento(0).naviera
            txtCapitan.Text = gobjEJBDocumento.captpermisomovimiento(0).capitan

            txtTRB.Value = gobjEJBDocumento.captpermisomovimiento(0).toneladasbrutas
            txtTRN.Value = gobjEJBDocumento.captpermisomovimiento(0).toneladasnetas
            txtcalado_popa.Value = gobjEJBDocumento.captpermisomovimiento(0).caladopopa
            txtcalado_proa.Value = gobjEJBDocumento.captpermisomovimiento(0).caladoproa
            txtEslora.Value = gobjEJBDocumento.captpermisomovimiento(0).eslora
            txtIMO.Value = gobjEJBDocumento.captpermisomovimiento(0).imo
            txtManga.Value = gobjEJBDocumento.captpermisomovimiento(0).manga
            txtPuertoProcedencia.Text = gobjEJBDocumento.captpermisomovimiento(0).puertoprocedencia
            txtPuertoDestino.Text = gobjEJBDocumento.captpermisomovimiento(0).puertoregistro
            txtMuelleOrigen.Value = gobjEJBDocumento.captpermisomovimiento(0).muelle_origen
            txtMuelleDestino.Value = gobjEJBDocumento.captpermisomovimiento(0).muelle_destino
            txtDesc.Text = gobjEJBDocumento.captpermisomovimiento(0).desmovimiento

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs even after a failed load, so it locks whatever text the controls held at that
        ' point.
        deshabilitaDatosViaje()
    End Sub


#End Region

    ''' <summary>
    ''' Selecting on entry lets typed digits replace the whole value instead of being inserted into
    ''' it.
    ''' </summary>
    Private Sub txtcalado_proa_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtcalado_proa.Enter
        txtcalado_proa.SelectAll()

    End Sub

    Private Sub txtTRB_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTRB.Enter
        txtTRB.SelectAll()

    End Sub

    Private Sub txtEslora_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtEslora.Enter
        txtEslora.SelectAll()

    End Sub

    Private Sub txtTRN_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTRN.Enter
        txtTRN.SelectAll()

    End Sub

    Private Sub txtcalado_popa_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtcalado_popa.Enter
        txtcalado_popa.SelectAll()

    End Sub

    Private Sub txtManga_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtManga.Enter
        txtManga.SelectAll()

    End Sub

    ''' <summary>
    ''' txtIMO has only this Enter handler, so a click into it keeps the caret where the click
    ''' lands.
    ''' </summary>
    Private Sub txtIMO_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtIMO.Enter
        txtIMO.SelectAll()

    End Sub

    ''' <summary>
    ''' A click places the caret after the Enter handler has run, so the selection is made again
    ''' here.
    ''' </summary>
    Private Sub txtcalado_proa_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtcalado_proa.MouseClick
        txtcalado_proa.SelectAll()

    End Sub

    Private Sub txtTRB_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtTRB.MouseClick
        txtTRB.SelectAll()

    End Sub

    Private Sub txtEslora_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtEslora.MouseClick
        txtEslora.SelectAll()

    End Sub

    Private Sub txtTRN_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtTRN.MouseClick
        txtTRN.SelectAll()

    End Sub

    Private Sub txtcalado_popa_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtcalado_popa.MouseClick
        txtcalado_popa.SelectAll()

    End Sub

    ''' <summary>
    ''' Same reselection as the other click handlers, so a click on txtManga also leaves its whole
    ''' value selected.
    ''' </summary>
    Private Sub txtManga_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtManga.MouseClick
        txtManga.SelectAll()

    End Sub

End Class
