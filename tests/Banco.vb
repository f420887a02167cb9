Imports System.IO
Imports CapitaniaPermisoMovimiento

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each test gets a store of its own for the service stand-in; the message boxes
''' that the form opens are read and closed, and Dialog1 is handed to the test's answer.
''' </summary>
Public MustInherit Class Banco
    Implements IDisposable

    ''' <summary>The text of each message box shown since the test began.</summary>
    Protected ReadOnly Mensajes As New List(Of String)
    Private ReadOnly almacen As String = Path.GetTempFileName()
    Private ReadOnly formas As New List(Of Form)
    Private dialogo As Action(Of Dialog1)
    Private WithEvents reloj As New Timer With {.Interval = 50, .Enabled = True}

    Protected Sub New()
        File.Delete(almacen)
        Environment.SetEnvironmentVariable("WSEDIV2_DOCUMENTOS", almacen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().Concat(formas).ToArray()
            If Not f.IsDisposed Then f.Dispose()
        Next
        File.Delete(almacen)
    End Sub

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf TypeOf f Is Dialog1 AndAlso f.Visible AndAlso dialogo IsNot Nothing Then
                Dim d = dialogo
                dialogo = Nothing
                d(CType(f, Dialog1))
            End If
        Next
    End Sub

    ''' <summary>Runs accion, handing the Dialog1 it opens to respuesta.</summary>
    Protected Sub ConDialogo(ByVal accion As Action, ByVal respuesta As Action(Of Dialog1))
        dialogo = respuesta
        accion()
    End Sub

    ''' <summary>Opens a new permit through the start, signed in as login, and shows it.</summary>
    Protected Function NuevoPermiso(ByVal login As String) As documentoCapitaniaPermisoMovimiento
        Return Mostrar(Inicio.AbrirPermiso({login}))
    End Function

    Protected Function Mostrar(ByVal forma As documentoCapitaniaPermisoMovimiento) As documentoCapitaniaPermisoMovimiento
        formas.Add(forma)
        forma.Show()
        Application.DoEvents()
        Return forma
    End Function

    ''' <summary>Opens permit nid as login through Init, in the state given, with an initial action.</summary>
    Protected Function Abrir(ByVal login As String, ByVal nid As Integer, ByVal estado As enumEstadoDeDocumento, Optional ByVal accion As enumAccionesDeDocumento = enumAccionesDeDocumento.NINGUNO, Optional ByVal padre As Object = Nothing) As documentoCapitaniaPermisoMovimiento
        Assert.True(IniciarSesion(login))
        Dim forma As New documentoCapitaniaPermisoMovimiento
        formas.Add(forma)
        forma.Init(estado, enumTipoDocumento.MOVIMIENTO_CAPITANIA, enumRolesUsuario.CAPTURISTA_AGENCIA_NAVIERA, nid, padre, accion)
        Return Mostrar(forma)
    End Function

    ''' <summary>Fills every field of the permit as a user would.</summary>
    Protected Shared Sub Llenar(ByVal f As documentoCapitaniaPermisoMovimiento)
        f.txtFechaMovimiento.Value = Date.Today.AddDays(3).AddHours(10)
        f.txtviaje.Text = "V-2026-121"
        f.txtnidbuque.Text = "9187540"
        f.nombreBuque.Text = "GOLFO AZUL"
        f.txtBandera.Text = "MEXICO"
        f.txtconsignataria.Text = "AGENCIA NAVIERA DEL GOLFO"
        f.txtCapitan.Text = "ROBERTO SALAS"
        f.txtTRB.Value = 12800
        f.txtTRN.Value = 7420.5
        f.txtcalado_proa.Value = 8.25
        f.txtcalado_popa.Value = 8.5
        f.txtEslora.Value = 148.3
        f.txtManga.Value = 22
        f.txtIMO.Value = 9187540
        f.txtPuertoProcedencia.Value = "MXATM"
        f.txtPuertoDestino.Value = "MXVER"
        f.txtMuelleOrigen.Value = "M02"
        f.txtMuelleDestino.Value = "M06"
        f.txtDesc.Text = "ATRAQUE EN MUELLE 2"
    End Sub

    Protected Shared Function Barra(ByVal f As documentoCapitaniaPermisoMovimiento) As Barra.BarraSuperior
        Return f.BarraSuperior1
    End Function

    ''' <summary>A permit saved by the user "agente" through the form; answers its nid.</summary>
    Protected Function PermisoGuardado() As Integer
        Dim f = NuevoPermiso("agente")
        Llenar(f)
        Barra(f).tlbarBtnGrabar.PerformClick()
        f.Close()
        Mensajes.Clear()
        Return CInt(gobjEJBDocumento.nid)
    End Function

    ''' <summary>The document as the service holds it, asked as the signed-in user.</summary>
    Protected Shared Function Almacenado(ByVal nid As Integer) As WSEDIV2ControlEJB.ClsDocumento
        Dim control = New clControlMensajes().ActualizaControlMensajes()
        Dim cifrado As New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = Encriptado(control.CifradoDocumentoPlaneacion, nid)}
        Return WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, New WSEDIV2ControlEJB.ClsValidaUsuario With {.nidempresa = PAR_ValidaUsuario.nidempresa, .nidusuario = PAR_ValidaUsuario.nidusuario}, cifrado)
    End Function

End Class
