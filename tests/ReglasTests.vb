Imports CapitaniaPermisoMovimiento

''' <summary>The rules behind the form's actions: toolbar by state and role, capture by owner, validation, approval chain.</summary>
Public Class ReglasTests
    Inherits Banco

    ''' <summary>
    ''' Joins the texts of the enabled toolbar buttons, in a fixed order and separated by commas, so
    ''' one string comparison checks the whole bar; a new document gives "Nuevo,Grabar,Cerrar".
    ''' </summary>
    Private Shared Function Botones(ByVal f As documentoCapitaniaPermisoMovimiento) As String
        Dim b = Barra(f)
        Return String.Join(",", {b.tlbarBtnNuevo, b.tlbarBtnGrabar, b.tlbarBtnAprobar, b.tlbarBtnRechazar, b.tlbarBtnImpresion, b.tlbarBtnCerrar}.Where(Function(x) x.Enabled).Select(Function(x) x.Text))
    End Function

    ''' <summary>
    ''' habilitaBotonesPorEstado is not handed the form, yet the checks read the toolbar of f, so
    ''' one form serves every case.
    ''' </summary>
    <Fact>
    Public Sub BotonesPorEstado_SiguenElEstadoYElRol()
        Dim f = NuevoPermiso("agente")
        Dim rol = enumRolesUsuario.CAPTURISTA_AGENCIA_NAVIERA
        ' Each pair gives a state and the buttons expected for the capture role. Approve and
        ' Reject appear only while saved-unsigned. Save appears in creation, saved and update.
        ' Print appears in saved, update and approved.
        Dim casos = {
            (enumEstadoDeDocumento.CREACION_DE_DOCUMENTO, "Nuevo,Grabar,Cerrar"),
            (enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, "Nuevo,Grabar,Aprobar,Rechazar,Imprimir,Cerrar"),
            (enumEstadoDeDocumento.ACTUALIZACION_DE_DOCUMENTO, "Nuevo,Grabar,Imprimir,Cerrar"),
            (enumEstadoDeDocumento.DOCUMENTO_APROBADO, "Nuevo,Imprimir,Cerrar"),
            (enumEstadoDeDocumento.DOCUMENTO_RECHAZADO, "Nuevo,Cerrar")}
        For Each caso In casos
            habilitaBotonesPorEstado(caso.Item1, rol, enumTipoDocumento.MOVIMIENTO_CAPITANIA, gobjEJBDocumento)
            Assert.Equal(caso.Item2, Botones(f))
        Next
        ' Signed in as "consulta", the same state and role argument leave only Print and Close, so
        ' the session user limits the result beyond the role passed in.
        Assert.True(IniciarSesion("consulta"))
        habilitaBotonesPorEstado(enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO, rol, enumTipoDocumento.MOVIMIENTO_CAPITANIA, gobjEJBDocumento)
        Assert.Equal("Imprimir,Cerrar", Botones(f))
    End Sub

    ''' <summary>
    ''' Only the owning company's user with the role gets editable capture, and even that user has
    ''' the code box disabled. Another company sees the description enabled but read-only and
    ''' capture disabled. A user without the role gets both disabled.
    ''' </summary>
    <Fact>
    Public Sub Captura_SoloLaEmpresaDuenaConElRolEdita()
        Dim nid = PermisoGuardado()
        Dim duena = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Assert.True(duena.txtCapitan.Enabled AndAlso duena.txtDesc.Enabled AndAlso Not duena.txtDesc.ReadOnly)
        Assert.False(duena.txtCodigo.Enabled)

        Dim otra = Abrir("sureste", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Assert.False(otra.txtCapitan.Enabled)
        Assert.True(otra.txtDesc.Enabled AndAlso otra.txtDesc.ReadOnly)

        Dim sinRol = Abrir("consulta", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        Assert.False(sinRol.txtCapitan.Enabled OrElse sinRol.txtDesc.Enabled)
    End Sub

    ''' <summary>
    ''' After a service-side rejection, the agency cannot print and sees the description read-only,
    ''' while the "api" user can still print.
    ''' </summary>
    <Fact>
    Public Sub Captura_RechazadoSeImprimeSoloParaLaAPI()
        Dim nid = PermisoGuardado()
        WS_WSEDIV2ControlEJB.RechazaDocumento(CStr(nid), PAR_ClsValidaUsuario)
        Dim agencia = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_RECHAZADO)
        Assert.False(Barra(agencia).tlbarBtnImpresion.Enabled)
        Assert.True(agencia.txtDesc.ReadOnly)
        Dim api = Abrir("api", nid, enumEstadoDeDocumento.DOCUMENTO_RECHAZADO)
        Assert.True(Barra(api).tlbarBtnImpresion.Enabled)
    End Sub

    ''' <summary>
    ''' ValidaCampos, reached through the MdlGeneralesEX.MFB type, returns 1 here. It marks
    ''' whitespace-only text, an empty number and a flag code missing from the catalogue, but not a
    ''' zero beam, so zero counts as filled.
    ''' </summary>
    <Fact>
    Public Sub ValidaCampos_MarcaTextoEnBlancoNumeroVacioYListaSinEleccion()
        Dim f = NuevoPermiso("agente")
        Llenar(f)
        f.txtCapitan.Text = "   "
        f.txtTRB.Value = Nothing
        f.txtManga.Value = 0
        f.txtBandera.Value = "XX"
        Dim validar As MdlGeneralesEX.MFB = f
        Assert.Equal(1, validar.ValidaCampos())
        Dim marcados = {f.txtCapitan, f.txtTRB, f.txtManga, f.txtBandera, f.nombreBuque}.Select(Function(c As Control) f.errorProviderForm.GetError(c) <> "")
        Assert.Equal({True, True, False, True, False}, marcados)
    End Sub

    ''' <summary>
    ''' Approval checks run in order and stop at the first failure. An empty description gives the
    ''' completeness message. Once it is filled, Autoasignar with 202 gives the document to another
    ''' user, and approval is refused as being operated by someone else.
    ''' </summary>
    <Fact>
    Public Sub Aprobar_SeDetieneEnElPrimerPasoQueFalla()
        Dim nid = PermisoGuardado()
        Dim f = Abrir("agente", nid, enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO)
        f.txtDesc.Text = ""
        Barra(f).tlbarBtnAprobar.PerformClick()
        Assert.Equal({"El documento debe estar completo en su información, debe llenar todos los campos"}, Mensajes)

        f.txtDesc.Text = "ATRAQUE"
        Autoasignar("20", "202")
        Barra(f).tlbarBtnAprobar.PerformClick()
        Assert.Equal("El documento esta siendo operado por otro usuario", Mensajes.Last())
        ' The refused approval changes nothing: the state stays saved-unsigned, there is no
        ' signature, the stored description keeps its earlier text instead of "ATRAQUE", and
        ' Approve stays enabled.
        Assert.Equal(CInt(enumEstadoDeDocumento.DOCUMENTO_GUARDADO_NO_FIRMADO), Almacenado(nid).estado_documento)
        Assert.Equal("", WS_WSEDIV2ControlEJB.FirmaDocumento(CStr(nid)))
        Assert.Equal("ATRAQUE EN MUELLE 2", Almacenado(nid).captpermisomovimiento(0).desmovimiento)
        Assert.True(Barra(f).tlbarBtnAprobar.Enabled)
    End Sub
End Class
