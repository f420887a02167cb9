' Runs a Windows form for a harbour-master movement-permit document through its life cycle: Init
' loads or prepares the document, sets which controls are enabled from the document state and user
' role, and can then run a first action. Toolbar events send control to Nuevo, Guardar, Aprobar,
' Rechazar and printing. These share form-level state, chiefly gobjEJBDocumento,
' gEstadoDocumentoActual, pTipoRolDocumento and gTipoDocumento. Each action changes that state and
' then calls habilitaBotonesPorEstado and habilitarDeshabilitarCaptura again so the buttons and
' fields match it. Saving, approving and rejecting first need validaDatos to pass. Option Compare
' Text makes the = operator on strings in this file ignore case.
Option Compare Text

Imports System.IO
Imports MdlGeneralesEX

Partial Public Class documentoCapitaniaPermisoMovimiento
    Inherits DefaultForm
    Implements MFB
#Region "Declaraciones"
#End Region

    ''' <summary>
    ''' Call order matters here. The message control must exist before habilitarDeshabilitarCaptura
    ''' compares role answers against PAR_ControlMensajes.RespuestaCorrecta. State, role and type
    ''' must be stored before the enabling calls read them.
    ''' </summary>
    Public Overloads Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.NINGUNO)
        'CONTROL DE MENSAJES ALGUNAS CONDICIONES DEPENDEN DE ESTAS RESPUESTAS
        PAR_ControlMensajes = New clControlMensajes()
        ' The object returned by ActualizaControlMensajes replaces the fresh instance, so later
        ' comparisons use the refreshed answers.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()

        ' The parent is kept so that closing the form can ask it to run its query again.
        objParent = pParent
        ' The current working directory is recorded as it is at Init time.
        PAR_DIRECTORIOROOT = Directory.GetCurrentDirectory()
        Try
            limpiarControles(Me)

            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento
            ' A signed document is not loaded in this branch, so gobjEJBDocumento keeps whatever
            ' it held before Init.
            If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_FIRMADO Then
                habilitaDeshabilitaControles(Me, False)

            ElseIf pObjDocumento = 0 Then
                ' With id 0 the header is filled from the result of obtenerDocumento(0). With any
                ' other id only obtenerDocumento runs, and mostrarDatos is not called.
                obtenerDocumento(pObjDocumento)
                mostrarDatos()
            Else
                obtenerDocumento(pObjDocumento)
            End If
            ' Everything is disabled first. habilitarDeshabilitarCaptura, two calls below, enables
            ' controls again only when the state, role and company allow it, so these three calls
            ' must stay in this order.
            habilitaDeshabilitaControles(Me, False)
            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            habilitarDeshabilitarCaptura()

            ' The requested first action runs only after the controls are set up. NINGUNO and
            ' REPORTES do nothing.
            Select Case penumAccionInicialDeDocumento
                Case mdlGenerales.enumAccionesDeDocumento.APROBAR
                    Aprobar()
                Case mdlGenerales.enumAccionesDeDocumento.AUTOASIGNAR
                    Call Autoasignar("", "")
                Case mdlGenerales.enumAccionesDeDocumento.COPIAR
                    Call Copiar()
                Case mdlGenerales.enumAccionesDeDocumento.GUARDAR
                    Call Guardar()
                Case mdlGenerales.enumAccionesDeDocumento.IMPRIMIR
                    Call imprimirDocumento()
                Case mdlGenerales.enumAccionesDeDocumento.MENSAJES_SIN_RESPONDER
                    mostrarIncidencias(gobjEJBDocumento)
                Case mdlGenerales.enumAccionesDeDocumento.NUEVO
                    Call Nuevo()
                Case mdlGenerales.enumAccionesDeDocumento.RECHAZAR
                    Call Rechazar()
                Case mdlGenerales.enumAccionesDeDocumento.NINGUNO
                Case mdlGenerales.enumAccionesDeDocumento.REPORTES

            End Select


        Catch ex As Exception
            ' Any exception raised during loading ends up here as a single message that shows the
            ' document code.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try

    End Sub

    Private Sub documentoCapitaniaPermisoMovimiento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When the form closes, the opener's query runs again so its list shows any changes made
        ' here.
        If objParent IsNot Nothing Then objParent.ejecutarConsulta()
    End Sub

    Private Sub documentoCapitaniaPermisoMovimiento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Whenever Load fires, the document type is set to MOVIMIENTO_CAPITANIA, whatever type
        ' Init received.
        gTipoDocumento = mdlGenerales.enumTipoDocumento.MOVIMIENTO_CAPITANIA
    End Sub

    ''' <summary>
    ''' The code, creation date and state are filled only when the flag is True. Errors are
    ''' swallowed by the outer Try, so if an early line fails, the fields after it stay unfilled and
    ''' no message appears.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim iCant As Integer = 0
        Dim i As Integer = 0
        Try
            If blnInicializaBloqueEncabezado = True Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            ' The description and the subject are both written into the document from the form
            ' caption.
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text
            ' The emitter shows the first name and both surnames, separated by single spaces.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            ' The movement date is taken from the first element of documentoAduanaMultiple. If
            ' that array is empty, the outer Catch skips the rest of the method.
            txtFechaMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            Try
                iCant = gobjEJBDocumento.relacion_Archivos.Length
                i = 0
                For i = 0 To iCant - 1
                Next
            Catch ex As Exception
            End Try

            Try
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas IsNot Nothing Then
                    iCant = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    i = 0
                    For i = 0 To iCant - 1
                    Next
                End If

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Decides what the user may edit in each state. In creation or saved-unsigned state, editing
    ''' is allowed only for a user who has the role and belongs to the document's company; users of
    ''' other companies get a read-only description. In closed states the description is read-only.
    ''' In every state the header fields are disabled at the end. Shadows hides the base method; the
    ''' MFB implementation below routes interface calls here.
    ''' </summary>
    Protected Shadows Sub habilitarDeshabilitarCaptura()
        'Captura de Encabezado
        If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO Then
            ' The role check counts as passed only when its answer equals the configured correct
            ' reply.
            If tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                ' The document's company was set from the creating user in Nuevo, so only users of
                ' that company may edit the document.
                If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                    habilitaDeshabilitaControles(Me, True)
                    habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                Else
                    habilitaDeshabilitaControles(Me, False)
                    habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

                    ' Enabled but ReadOnly lets the user scroll and select the description without
                    ' changing it.
                    txtDesc.Enabled = True
                    txtDesc.ReadOnly = True

                End If
            Else
                habilitaDeshabilitaControles(Me, False)
            End If
        ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_APROBADO _
         Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_REASIGNADO _
         Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_RECHAZADO _
         Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_TERMINADO Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_FIRMADO _
         Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_INVALIDADO Then

            ' For a rejected document, printing is enabled only when the user's company id equals
            ' "10".
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_RECHAZADO And (PAR_ValidaUsuario.nidempresa.Equals("10")) Then
                BarraSuperior1.tlbarBtnImpresion.Enabled = True

            End If

            ' Si el documento fue rechazado
            txtDesc.Enabled = True
            txtDesc.ReadOnly = True

        ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_ELABORADO Then
            If tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                'Captura de Encabezado
                If gTipoDocumento = mdlGenerales.enumTipoDocumento.DELEGACION_AGENCIA_ADUANAL Or gTipoDocumento = mdlGenerales.enumTipoDocumento.PERMISO_PREVIO _
                    Or gTipoDocumento = mdlGenerales.enumTipoDocumento.COMPLEMENTO_PEDIMENTO Then

                End If

            End If
        End If

        ' Whatever branch ran above, these header fields are always left disabled.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtviaje.Enabled = False
    End Sub

    ''' <summary>
    ''' Callers going through the MFB interface reach this form's own enabling rules instead of the
    ''' base class version.
    ''' </summary>
    Private Sub MFB_habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.MFB.habilitarDeshabilitarCaptura
        Me.habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>
    ''' A new empty document replaces the current one before the permission check, so it is replaced
    ''' even when creation is refused. Catalog binding runs in both cases.
    ''' </summary>
    Public Sub Nuevo()
        gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento

        If validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.MOVIMIENTO_CAPITANIA) = True Then
            ' The creating user's company is stamped on the document; habilitarDeshabilitarCaptura
            ' later compares it to decide who may edit.
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO
            ' Controls are cleared after being enabled and before the defaults below are written,
            ' so the defaults are not wiped.
            limpiarControles(Me)
            ' Setting the minimum date to today stops the user from picking a past movement date.
            txtFechaMovimiento.MinDate = Date.Today()
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' The left and right navigation buttons are hidden for a document that has not been
            ' saved yet.
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
        End If

        EnlazarControles()
    End Sub

    ''' <summary>
    ''' Approval is a chain: validate fields, confirm no other user holds the document, save, sign
    ''' digitally, then advance the flow. The state becomes DOCUMENTO_APROBADO only when all five
    ''' succeed. Each failure shows its own message and leaves the state as it was. The cursor and
    ''' enabling are reset on every path.
    ''' </summary>
    Public Sub Aprobar()

        Me.Cursor = Cursors.WaitCursor
        If validaDatos() = True Then
            If validaAutoAsignacion(False) = True Then

                If actualizacionDeDocumento() = True Then
                    If firmarDocumentoDigitalmente() = True Then
                        ' The flow is advanced with the current user's company and user id.
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) = True Then
                            gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_APROBADO
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_APROBADO
                            habilitaDeshabilitaControles(Me, False)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos")
        End If
        Me.Cursor = Cursors.Default
        ' Buttons and capture are refreshed after success and after failure alike.
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>
    ''' In creation state a new document is created; in saved-unsigned or update state the existing
    ''' one is updated. In any other state nothing is saved, but the document is still reloaded.
    ''' </summary>
    Private Sub Guardar()
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() = True Then
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO Then
                If CrearDocumento() = True Then
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' After a failed create, gEstadoDocumentoActual stays CREACION_DE_DOCUMENTO,
                    ' so the next save tries to create again.
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.NULO
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ACTUALIZACION_DE_DOCUMENTO Then
                If actualizacionDeDocumento() = True Then
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO
                    gblnHuboCambios = True
                    ' A failed update shows no message and leaves the state unchanged.
                    MsgBox("Documento actualizado, No olvide Firmar")
                End If
            End If
            ' The document is reloaded by its nid after either branch, so the form shows what was
            ' stored.
            obtenerDocumento(gobjEJBDocumento.nid)
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos ")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Sub Copiar()
    End Sub

    ''' <summary>
    ''' The document is updated before it is rejected. The extra refresh and the "Rechazado" text
    ''' apply only if the state is still CREACION_DE_DOCUMENTO after RechazarDocumento runs. Buttons
    ''' are refreshed on every path at the end.
    ''' </summary>
    Sub Rechazar()
        If validaDatos() = True Then
            If actualizacionDeDocumento() = True Then
                RechazarDocumento()
                If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.CREACION_DE_DOCUMENTO Then
                    habilitarDeshabilitarCaptura()
                    habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    txtEstado.Text = "Rechazado"
                End If
            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")
        End If
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

#Region "Control_Mensajes"
    ''' <summary>
    ''' Clears error marks left by the previous attempt, then maps a ValidaCampos result of 1 to
    ''' False. If an exception occurs, the default False is returned.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim bValidaDatos As Boolean = False
        Dim iResultado As Integer = 0

        Try
            limpiarMensajeroDeError(Me, errorProviderForm)
            errorProviderForm.Clear()

            iResultado = ValidaCampos()

            If iResultado = 1 Then
                bValidaDatos = False
            Else
                bValidaDatos = True
            End If

        Catch

        End Try
        Return bValidaDatos
    End Function

    Private Function validaExistenciaDeDocumento() As Boolean
        Dim bValida As Boolean = True
        If Not gobjEJBDocumento.nid = "" And gobjEJBDocumento.nid = "" Then
            bValida = False
        End If
        Return bValida
    End Function

#End Region

#Region "Barra de Herramientas"
    'Se inicializa el evento click del boton 
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        ' The toolbar approve button runs the same approval chain used by Init.
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
    End Sub


    'Boton Salir
    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        ' Closing from the toolbar goes through Salir; the FormClosed handler above then refreshes
        ' the parent.
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click
    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click
    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        ' The toolbar save button follows the create-or-update choice made in Guardar.
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click
    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        ' The toolbar reject button runs the same validate, update and reject sequence.
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        ' The toolbar new button resets the form through Nuevo, including the permission check and
        ' catalog reload.
        Nuevo()
    End Sub
#End Region

    ''' <summary>
    ''' Returns 0 when every required field is filled and 1 otherwise. It checks all fields without
    ''' stopping at the first failure, so every empty field gets an error mark. Name and port fields
    ''' are trimmed. TRB, TRN, draughts, length, beam and IMO are compared to "" exactly, so txtTRB
    ''' = " " passes while txtCapitan = " " fails.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements MFB.ValidaCampos
        ' The function name acts as the return variable; any field below can set it to 1.
        ValidaCampos = 0

        If txtviaje.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtviaje, "Verifique este campo")
            ValidaCampos = 1
        End If

        If nombreBuque.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(nombreBuque, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtBandera.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtBandera, "Verifique este campo")
            ValidaCampos = 1
        End If


        If txtconsignataria.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtconsignataria, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtCapitan.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtCapitan, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtPuertoProcedencia.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtPuertoProcedencia, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtPuertoDestino.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtPuertoDestino, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtMuelleOrigen.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtMuelleOrigen, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtMuelleDestino.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtMuelleDestino, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtTRB.Text = "" Then
            errorProviderForm.SetError(txtTRB, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtTRN.Text = "" Then
            errorProviderForm.SetError(txtTRN, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtcalado_popa.Text = "" Then
            errorProviderForm.SetError(txtcalado_popa, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtcalado_proa.Text = "" Then
            errorProviderForm.SetError(txtcalado_proa, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtEslora.Text = "" Then
            errorProviderForm.SetError(txtEslora, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtManga.Text = "" Then
            errorProviderForm.SetError(txtManga, "Verifique este campo")
            ValidaCampos = 1
        End If

        If txtIMO.Text = "" Then
            errorProviderForm.SetError(txtIMO, "Verifique este campo")
            ValidaCampos = 1
        End If
        If txtDesc.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtDesc, "Verifique este campo")
            ValidaCampos = 1
        End If

    End Function

    ''' <summary>
    ''' For each catalog (countries, ports, docks), the code clears its table, reads the XML file
    ''' from the catalogos folder under the startup path into DS_Auxiliar1, and resets the matching
    ''' binding source. Clearing first means repeated calls from Nuevo do not pile up rows from
    ''' earlier reads. Only txtBandera is re-bound explicitly.
    ''' </summary>
    Private Sub EnlazarControles() Implements MFB.EnlazarControles
        '*************************************
        'enlaza los controles con los catalogos
        '*************************************

        'PAISES
        DS_Auxiliar1.PAISES.Clear()
        ' The path is built by plain concatenation, so the catalog files must sit in a catalogos
        ' folder next to the executable.
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\paises.xml")
        BindingSource1.ResetBindings(False)
        ' DataMember selects the table within DS_Auxiliar1 that the binding source exposes.
        BindingSource1.DataMember = "Paises"
        txtBandera.DataBind()

        'PUERTOS
        DS_Auxiliar1.PUERTOS.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\puertos.xml")
        PUERTOSBinding.ResetBindings(False)
        ' The ports binding is pointed at the Puertos table after reset, so controls bound to it
        ' show the freshly read rows.
        PUERTOSBinding.DataMember = "Puertos"

        'MUELLES
        DS_Auxiliar1.MUELLES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\muelles.xml")
        MUELLESBinding.ResetBindings(False)
        ' The docks binding is refreshed the same way, after its table is cleared and reloaded.
        MUELLESBinding.DataMember = "Muelles"


    End Sub

End Class
