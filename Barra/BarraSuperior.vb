''' <summary>
''' The document toolbar: each button raises the parameterless event that the document form handles.
''' </summary>
Public Class BarraSuperior

    ''' <summary>
    ''' These events carry no arguments, so a handler knows which button was pressed only by which
    ''' event it handles; DefaultForm subscribes through its WithEvents BarraSuperior1 field.
    ''' </summary>
    Public Event ApiNuevo_Click()
    Public Event ApiGrabar_Click()
    Public Event ApiAprobar_Click()
    Public Event ApiRechazar_Click()
    Public Event ApiImpresion_Click()
    Public Event ApiAutoasignar_Click()
    Public Event ApiCopiarDocumento_Click()
    Public Event ApiDesHacer_Click()
    ''' <summary>
    ''' Nuevo on the permit form hides the Izq and Der buttons, so these two events cannot be raised
    ''' while a new document is being created.
    ''' </summary>
    Public Event ApiIzq_Click()
    Public Event ApiDer_Click()
    Public Event ApiCerrar_Click()

    Public Sub New()
        InitializeComponent()
    End Sub

    ' The handlers cover every button, so a click raises the event of its caption.
    Private Sub tlbarBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnNuevo.Click, tlbarBtnGrabar.Click, tlbarBtnAprobar.Click, tlbarBtnRechazar.Click, tlbarBtnImpresion.Click, tlbarBtnAutoasignar.Click, tlbarBtnCopiarDocumento.Click, tlbarBtnDesHacer.Click, tlbarBtnIzq.Click, tlbarBtnDer.Click, tlbarBtnCerrar.Click
        ' Select Case True runs the first Case whose test is True, and each test compares sender
        ' by reference with one button, so a click raises exactly one event.
        Select Case True
            Case sender Is tlbarBtnNuevo : RaiseEvent ApiNuevo_Click()
            Case sender Is tlbarBtnGrabar : RaiseEvent ApiGrabar_Click()
            Case sender Is tlbarBtnAprobar : RaiseEvent ApiAprobar_Click()
            Case sender Is tlbarBtnRechazar : RaiseEvent ApiRechazar_Click()
            Case sender Is tlbarBtnImpresion : RaiseEvent ApiImpresion_Click()
            Case sender Is tlbarBtnAutoasignar : RaiseEvent ApiAutoasignar_Click()
            Case sender Is tlbarBtnCopiarDocumento : RaiseEvent ApiCopiarDocumento_Click()
            Case sender Is tlbarBtnDesHacer : RaiseEvent ApiDesHacer_Click()
            Case sender Is tlbarBtnIzq : RaiseEvent ApiIzq_Click()
            Case sender Is tlbarBtnDer : RaiseEvent ApiDer_Click()
            Case sender Is tlbarBtnCerrar : RaiseEvent ApiCerrar_Click()
        End Select
    End Sub

End Class
