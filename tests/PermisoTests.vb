Imports CapitaniaPermisoMovimiento

''' <summary>What a user does with the permit form, one test each.</summary>
Public Class PermisoTests
    Inherits Banco

    ''' <summary>
    ''' Opening a new permit as "agente" raises no message, sets the global state to creation and
    ''' enables capture. The catalogue fields resolve in both directions: setting the display text
    ''' yields the code, and setting the code yields the display text.
    ''' </summary>
    <Fact>
    Public Sub NuevoPermiso_AbreEnCreacionConLosCatalogos()
        Dim f = NuevoPermiso("agente")
        Assert.Empty(Mensajes)
        Assert.Equal(enumEstadoDeDocumento.CREACION_DE_DOCUMENTO, gEstadoDocumentoActual)
        Assert.Equal("Nuevo", f.txtEstado.Text)
        Assert.Equal("En Elaboración", f.txtCodigo.Text)
        Assert.Equal("Juan Perez Lopez", f.txtEmisor.Text)
        Assert.True(f.txtCapitan.Enabled)
        ' Assigning the flag's name through Text looks up the catalogue entry, so Value returns
        ' its two-letter code.
        f.txtBandera.Text = "PANAMA"
        Assert.Equal("PA", f.txtBandera.Value)
        ' The reverse direction: assigning a port or wharf code through Value fills Text with the
        ' catalogue name.
        f.txtPuertoDestino.Value = "MXVER"
        Assert.Equal("VERACRUZ", f.txtPuertoDestino.Text)
        f.txtMuelleOrigen.Value = "M02"
        Assert.Equal("MUELLE 2", f.txtMuelleOrigen.Text)
    End Sub

    ''' <summary>
    ''' An "api" user is refused creation with a message, and the form never reaches the "Nuevo"
    ''' status text.
    ''' </summary>
    <Fact>
    Public Sub NuevoPermiso_MiembroDeAPIesRechazado()
        Dim f = NuevoPermiso("api")
        Assert.Contains("El Documento no debe ser creado por miembros de API", Mensajes)
        Assert.NotEqual("Nuevo", f.txtEstado.Text)
    End Sub

    <Fact>
    Public Sub AvisoDeArribo_LlenaYBloqueaLosDatosDelViaje()
        Dim f = NuevoPermiso("agente")
        ' The first lambda opens the arrival-notice search and the second drives the dialog.
        ' Typing "golfo" filters the list to exactly one notice, which must be selected before OK
        ' is pressed.
        ConDialogo(Sub() f.buscaAvisoArribo.PerformClick(),
                   Sub(d)
                       d.txtBuscar.Text = "golfo"
                       Assert.Equal(1, d.lstAvisos.Items.Count)
                       d.lstAvisos.Items(0).Selected = True
                       d.OK_Button.PerformClick()
                   End Sub)
        ' Accepting a notice copies the voyage, vessel, flag code, both drafts, gross and net
        ' tonnage, ports, beam, length and consignee into the form. Both drafts receive the same
        ' value, 8.25.
        Assert.Equal("V-2026-121", f.txtviaje.Text)
        Assert.Equal("GOLFO AZUL", f.nombreBuque.Text)
        Assert.Equal("MX", f.txtBandera.Value)
        Assert.Equal(8.25, f.txtcalado_proa.Value)
        Assert.Equal(8.25, f.txtcalado_popa.Value)
        Assert.Equal(12800.0, f.txtTRB.Value)
        Assert.Equal(7420.0, f.txtTRN.Value)
        Assert.Equal("ALTAMIRA", f.txtPuertoProcedencia.Text)
        Assert.Equal("VERACRUZ", f.txtPuertoDestino.Text)
        Assert.Equal(22.0, f.txtManga.Value)
        Assert.Equal(148.3, f.txtEslora.Value)
        Assert.Equal("AGENCIA NAVIERA DEL GOLFO", f.txtconsignataria.Text)
        ' The fields filled from the notice are left read-only.
        Assert.True(f.nombreBuque.ReadOnly AndAlso f.txtBandera.ReadOnly AndAlso f.txtPuertoDestino.ReadOnly)
    End Sub

    <Fact>
    Public Sub AvisoDeArribo_CancelarDejaLaForma()
        Dim f = NuevoPermiso("agente")
        ' Cancelling leaves the form as it was: voyage and vessel are empty, there is no flag
        ' code, and the vessel name is still editable.
        ConDialogo(Sub() f.buscaAvisoArribo.PerformClick(), Sub(d) d.Cancel_Button.PerformClick())
        Assert.Equal("", f.txtviaje.Text)
        Assert.Equal("", f.nombreBuque.Text)
        Assert.Null(f.txtBandera.Value)
        Assert.False(f.nombreBuque.ReadOnly)
    End Sub

    ''' <summary>
    ''' Saving a filled new permit creates document 1. Its code is "API-", then today's date as
    ''' yyMMdd, then a four-digit sequence; the first document gives the suffix -0001. The form's
    ''' code box shows the same code.
    ''' </summary>
    <Fact>
    Public Sub Grabar_CreaElPermisoGuardadoSinFirmar()
        Dim f = NuevoPermiso("agente")
        Llenar(f)
        Barra(f).tlbarBtnGrabar.PerformClick()
        Assert.Equal({"Documento creado con éxito, No olvide Firmar"}, Mensajes)
        Dim d = Almacenado(1)
        Assert.Equal("API-" & Date.Today.ToString("yyMMdd") & "-0001", d.codigo_de_documento)
        Assert.Equal(f.txtCodigo.Text, d.codigo_de_documento)
        ' The stored state is the integer value of saved-but-unsigned, not the enum itself.
        Assert.Equal(CInt(enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO), d.estado_documento)
        Dim p = d.captpermisomovimiento(0)
        ' The stored permit row points back to document 1 through niddocumento and keeps codes,
        ' such as the flag and wharf codes, rather than display names.
        Assert.Equal({"1", "MX", "ROBERTO SALAS", "V-2026-121", "GOLFO AZUL", "9187540", "M02", "M06", "VERACRUZ", "ALTAMIRA"},
                     {p.niddocumento, p.bandera, p.capitan, p.viaje.vid, p.buque.nombre, p.imo, p.muelle_origen, p.muelle_destino, p.puertoregistro, p.puertoprocedencia})
        ' Net tonnage is stored with its fraction, 7420.5, and is compared after conversion to
        ' Double.
        Assert.Equal(7420.5, CDbl(p.toneladasnetas))
        ' Once the first save succeeds, Approve becomes available.
        Assert.True(Barra(f).tlbarBtnAprobar.Enabled)
    End Sub

    ''' <summary>
    ''' One blank required field blocks the save. The generic message appears once, only that field
    ''' gets the error text, and document 1 stays without a code.
    ''' </summary>
    <Fact>
    Public Sub Grabar_ConUnCampoVacioNoGuardaYMarcaElCampo()
        Dim f = NuevoPermiso("agente")
        Llenar(f)
        f.txtCapitan.Text = ""
        Barra(f).tlbarBtnGrabar.PerformClick()
        Assert.Equal({"Debe llenar todos los campos "}, Mensajes)
        Assert.Equal("Verifique este campo", f.errorProviderForm.GetError(f.txtCapitan))
        Assert.Equal("", f.errorProviderForm.GetError(f.nombreBuque))
        Assert.Null(Almacenado(1).codigo_de_documento)
    End Sub

    ''' <summary>
    ''' Saving the same form again updates the existing document instead of creating a second one,
    ''' and the message switches to the update text.
    ''' </summary>
    <Fact>
    Public Sub Grabar_ActualizaUnPermisoGuardado()
        Dim f = NuevoPermiso("agente")
        Llenar(f)
        Barra(f).tlbarBtnGrabar.PerformClick()
        f.txtCapitan.Text = "ANA RIOS"
        f.txtMuelleDestino.Value = "TEC"
        Barra(f).tlbarBtnGrabar.PerformClick()
        Assert.Equal("Documento actualizado, No olvide Firmar", Mensajes.Last())
        Dim p = Almacenado(1).captpermisomovimiento(0)
        Assert.Equal("ANA RIOS", p.capitan)
        Assert.Equal("TEC", p.muelle_destino)

        ' Reopened, it keeps its vessel when saved, and takes the voyage and vessel of a notice chosen again.
        f = Mostrar(Inicio.AbrirPermiso({"agente", "1"}))
        Barra(f).tlbarBtnGrabar.PerformClick()
        Assert.Equal("9187540", Almacenado(1).captpermisomovimiento(0).buque.nid)
        ConDialogo(Sub() f.buscaAvisoArribo.PerformClick(),
                   Sub(d)
                       ' Searching by voyage id finds the other notice. Choosing it and saving
                       ' replaces the voyage, vessel name and vessel id together.
                       d.txtBuscar.Text = "V-2026-118"
                       d.lstAvisos.Items(0).Selected = True
                       d.OK_Button.PerformClick()
                   End Sub)
        Barra(f).tlbarBtnGrabar.PerformClick()
        p = Almacenado(1).captpermisomovimiento(0)
        Assert.Equal({"V-2026-118", "MSC ALTAMIRA", "9321483"}, {p.viaje.vid, p.buque.nombre, p.buque.nid})
        Assert.Equal("V-2026-118", f.txtviaje.Text)
    End Sub

    ''' <summary>
    ''' Loading by number raises no message and sets the global state to saved-unsigned. Stored
    ''' codes come back as catalogue names: the flag code shows its country name, and wharf M06
    ''' shows its full name.
    ''' </summary>
    <Fact>
    Public Sub AbrirPorNumero_MuestraLoGuardado()
        Dim nid = PermisoGuardado()
        Dim f = Mostrar(Inicio.AbrirPermiso({"agente", CStr(nid)}))
        Assert.Empty(Mensajes)
        Assert.Equal(enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, gEstadoDocumentoActual)
        Assert.Equal("Guardado sin firmar", f.txtEstado.Text)
        Assert.StartsWith("API-", f.txtCodigo.Text)
        Assert.Equal("Juan Perez Lopez", f.txtEmisor.Text)
        Assert.Equal({"V-2026-121", "GOLFO AZUL", "MEXICO", "ROBERTO SALAS", "ALTAMIRA", "VERACRUZ", "MUELLE 2", "MUELLE 6 FLUIDOS", "ATRAQUE EN MUELLE 2"},
                     {f.txtviaje.Text, f.nombreBuque.Text, f.txtBandera.Text, f.txtCapitan.Text, f.txtPuertoProcedencia.Text, f.txtPuertoDestino.Text, f.txtMuelleOrigen.Text, f.txtMuelleDestino.Text, f.txtDesc.Text})
        Assert.Equal({12800.0, 7420.5, 8.25, 8.5, 148.3, 22.0}, {f.txtTRB.Value, f.txtTRN.Value, f.txtcalado_proa.Value, f.txtcalado_popa.Value, f.txtEslora.Value, f.txtManga.Value})
        Assert.Equal(9187540, f.txtIMO.Value)
        ' The movement date is three days after today at 10:00, computed from the current date
        ' rather than fixed.
        Assert.Equal(Date.Today.AddDays(3).AddHours(10), f.txtFechaMovimiento.Value)

        ' A permit stored with no voyage reference still loads all its fields.
        Dim p = Almacenado(nid).captpermisomovimiento(0)
        ' Clearing viaje and sending the permit back through the service with action "U" stores it
        ' with no voyage. The call needs the company and user ids and a cipher that Encriptado
        ' builds from the document cipher and the number.
        p.viaje = Nothing
        WS_WSEDIV2ControlEJB.CaptPermisoMovimientoDocumento(p, "U", New WSEDIV2ControlEJB.ClsValidaUsuario With {.nidempresa = PAR_ValidaUsuario.nidempresa, .nidusuario = PAR_ValidaUsuario.nidusuario},
                                                         New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, nid)})
        f = Mostrar(Inicio.AbrirPermiso({"agente", CStr(nid)}))
        Assert.Empty(Mensajes)
        Assert.Equal({"", "ROBERTO SALAS", "MUELLE 6 FLUIDOS"}, {f.txtviaje.Text, f.txtCapitan.Text, f.txtMuelleDestino.Text})
    End Sub

    ''' <summary>
    ''' Approving a saved permit as its owner raises no message and sets the stored state to
    ''' approved. It records a signature containing "SHA-256: ", then disables capture and Save.
    ''' </summary>
    <Fact>
    Public Sub Aprobar_FirmaYApruebaElPermiso()
        Dim nid = PermisoGuardado()
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Barra(f).tlbarBtnAprobar.PerformClick()
        Assert.Empty(Mensajes)
        Assert.Equal(CInt(enumEstadoDeDocumento.DOCUMENTO_APROBADO), Almacenado(nid).estado_documento)
        Assert.Contains("SHA-256: ", WS_WSEDIV2ControlEJB.FirmaDocumento(CStr(nid)))
        Assert.Equal("Aprobado", f.txtEstado.Text)
        Assert.False(f.txtCapitan.Enabled)
        Assert.False(Barra(f).tlbarBtnGrabar.Enabled)
    End Sub

    ''' <summary>
    ''' Rejection goes through the service. The stored state and the global state both become
    ''' rejected, exactly one unanswered message naming the rejecting user remains, and Approve is
    ''' disabled.
    ''' </summary>
    <Fact>
    Public Sub Rechazar_ElServicioLoGuardaRechazadoConSuMensaje()
        Dim nid = PermisoGuardado()
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Barra(f).tlbarBtnRechazar.PerformClick()
        Assert.Equal(CInt(enumEstadoDeDocumento.DOCUMENTO_RECHAZADO), Almacenado(nid).estado_documento)
        Assert.Equal(enumEstadoDeDocumento.DOCUMENTO_RECHAZADO, gEstadoDocumentoActual)
        Assert.Contains("rechazado por Juan Perez Lopez", Assert.Single(WS_WSEDIV2ControlEJB.MensajesSinResponder(CStr(nid))))
        Assert.False(Barra(f).tlbarBtnAprobar.Enabled)
    End Sub

    ''' <summary>
    ''' The report is built from what is stored, not from the screen, so the captain typed after
    ''' approval and never saved does not reach it. The parameters carry display names, the
    ''' requesting user in upper case, the code shown on the form and the signature text.
    ''' </summary>
    <Fact>
    Public Sub Imprimir_ElReporteLlevaLoGuardadoYLaFirma()
        Dim nid = PermisoGuardado()
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Barra(f).tlbarBtnAprobar.PerformClick()
        f.txtCapitan.Text = "SIN GUARDAR"
        Barra(f).tlbarBtnImpresion.PerformClick()
        Assert.Empty(Mensajes)
        ' The print form is found among the open forms; Single fails if none or more than one is
        ' open.
        Dim impresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
        Dim r = CType(impresion.CrystalReportViewer1.ReportSource, CrMovimiento)
        Assert.Equal("ROBERTO SALAS", r.Parameter_capitan.CurrentValue)
        Assert.Equal("MEXICO", r.Parameter_bandera.CurrentValue)
        Assert.Equal("JUAN PEREZ LOPEZ", r.Parameter_usuarioSolicitante.CurrentValue)
        Assert.Equal("AGENCIA NAVIERA DEL GOLFO", r.Parameter_empresaSolicitante.CurrentValue)
        Assert.Equal(9187540, r.Parameter_imo.CurrentValue)
        Assert.Equal("MUELLE 6 FLUIDOS", r.Parameter_muelledestino.CurrentValue)
        Assert.Equal(f.txtCodigo.Text, r.Parameter_codigoDocumento.CurrentValue)
        Assert.StartsWith("Firmado digitalmente por Juan Perez Lopez", CStr(r.Parameter_expedienteFirma.CurrentValue))
    End Sub

    <Fact>
    Public Sub CampoNumerico_AlEntrarSeleccionaTodoElNumero()
        Dim nid = PermisoGuardado()
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        ' A caret already placed, as after an earlier visit: the TextBox itself selects all only when none is.
        f.txtTRB.Select(0, 0)
        f.txtTRB.Focus()
        ' DoEvents processes pending window messages before the selection is read; the number
        ' shows as 12800 with no decimals.
        Application.DoEvents()
        Assert.Equal("12800", f.txtTRB.SelectedText)
    End Sub

    ''' <summary>
    ''' The cached report factory returns a CrMovimiento whose sections and parameters carry the
    ''' names defined in the report. Setting "NOTAS" reaches the parameter named "notas", so the
    ''' lookup ignores case.
    ''' </summary>
    <Fact>
    Public Sub ReporteEnCache_CreaUnCrMovimientoConLosCamposDelRpt()
        Dim r = Assert.IsType(Of CrMovimiento)(New CachedCrMovimiento().CreateReport())
        Assert.Equal({"Section1", "PageHeaderSection1", "ReportFooterSection2", "Section5"}, {r.Section1.Name, r.PageHeaderSection1.Name, r.ReportFooterSection2.Name, r.Section5.Name})
        Assert.Equal({"bandera", "TRB", "capitan", "notas"}, {r.Parameter_bandera.Name, r.Parameter_TRB.Name, r.Parameter_capitan.Name, r.Parameter_notas.Name})
        r.SetParameterValue("NOTAS", "SIN NOVEDAD")
        Assert.Equal("SIN NOVEDAD", r.Parameter_notas.CurrentValue)
    End Sub

    ''' <summary>
    ''' Counts calls to ejecutarConsulta, so a test can check that the form asks its parent to query
    ''' again.
    ''' </summary>
    Public Class Padre
        Public Consultas As Integer
        Public Sub ejecutarConsulta()
            Consultas += 1
        End Sub
    End Class

    ''' <summary>
    ''' Closing hides the form and calls the parent's ejecutarConsulta exactly once.
    ''' </summary>
    <Fact>
    Public Sub Cerrar_CierraYPideAlPadreConsultarDeNuevo()
        Dim nid = PermisoGuardado()
        Dim padre As New Padre
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, padre:=padre)
        Barra(f).tlbarBtnCerrar.PerformClick()
        Assert.False(f.Visible)
        Assert.Equal(1, padre.Consultas)
    End Sub

    ''' <summary>
    ''' After saving, user 201 holds the document. Opening it as "agente2" with the AUTOASIGNAR
    ''' start action moves the assignment to user 202.
    ''' </summary>
    <Fact>
    Public Sub AccionInicial_AutoasignarPasaElDocumentoAlUsuario()
        Dim nid = PermisoGuardado()
        Assert.Equal("201", WS_WSEDIV2ControlEJB.UsuarioAsignado(CStr(nid)).nidusuario)
        Abrir("agente2", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, enumAccionesDeDocumento.AUTOASIGNAR)
        Assert.Equal("202", WS_WSEDIV2ControlEJB.UsuarioAsignado(CStr(nid)).nidusuario)
    End Sub

    ''' <summary>
    ''' With the MENSAJES_SIN_RESPONDER start action, a document with no pending messages shows a
    ''' fixed notice. After a service-side rejection, the same action shows the rejection text to
    ''' the "api" user.
    ''' </summary>
    <Fact>
    Public Sub AccionInicial_MensajesSinResponderLosMuestra()
        Dim nid = PermisoGuardado()
        Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, enumAccionesDeDocumento.MENSAJES_SIN_RESPONDER)
        Assert.Equal({"El documento no tiene mensajes sin responder"}, Mensajes)
        WS_WSEDIV2ControlEJB.RechazaDocumento(CStr(nid), PAR_ClsValidaUsuario)
        Abrir("api", nid, enumEstadoDeDocumento.DOCUMENTO_RECHAZADO, enumAccionesDeDocumento.MENSAJES_SIN_RESPONDER)
        Assert.Contains("rechazado por Juan Perez Lopez", Mensajes.Last())
    End Sub
End Class
