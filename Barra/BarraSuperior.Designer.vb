<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarraSuperior
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    Public WithEvents tlbarBarra As System.Windows.Forms.ToolStrip
    Public WithEvents tlbarBtnNuevo As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnGrabar As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnAprobar As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnRechazar As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnImpresion As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnAutoasignar As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnCopiarDocumento As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnDesHacer As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnIzq As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnDer As System.Windows.Forms.ToolStripButton
    Public WithEvents tlbarBtnCerrar As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlbarBarra = New System.Windows.Forms.ToolStrip
        Me.tlbarBtnNuevo = New System.Windows.Forms.ToolStripButton("Nuevo")
        Me.tlbarBtnGrabar = New System.Windows.Forms.ToolStripButton("Grabar")
        Me.tlbarBtnAprobar = New System.Windows.Forms.ToolStripButton("Aprobar")
        Me.tlbarBtnRechazar = New System.Windows.Forms.ToolStripButton("Rechazar")
        Me.tlbarBtnImpresion = New System.Windows.Forms.ToolStripButton("Imprimir")
        Me.tlbarBtnAutoasignar = New System.Windows.Forms.ToolStripButton("Autoasignar")
        Me.tlbarBtnCopiarDocumento = New System.Windows.Forms.ToolStripButton("Copiar")
        Me.tlbarBtnDesHacer = New System.Windows.Forms.ToolStripButton("Deshacer")
        Me.tlbarBtnIzq = New System.Windows.Forms.ToolStripButton("<")
        Me.tlbarBtnDer = New System.Windows.Forms.ToolStripButton(">")
        Me.tlbarBtnCerrar = New System.Windows.Forms.ToolStripButton("Cerrar")
        Me.tlbarBarra.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlbarBarra
        '
        Me.tlbarBarra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlbarBarra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tlbarBarra.CanOverflow = False
        Me.tlbarBarra.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbarBarra.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbarBtnNuevo, Me.tlbarBtnGrabar, Me.tlbarBtnAprobar, Me.tlbarBtnRechazar, Me.tlbarBtnImpresion, Me.tlbarBtnCerrar, Me.tlbarBtnAutoasignar, Me.tlbarBtnCopiarDocumento, Me.tlbarBtnDesHacer, Me.tlbarBtnIzq, Me.tlbarBtnDer})
        Me.tlbarBarra.Name = "tlbarBarra"
        '
        'BarraSuperior
        '
        Me.Controls.Add(Me.tlbarBarra)
        Me.Name = "BarraSuperior"
        Me.Size = New System.Drawing.Size(514, 42)
        Me.tlbarBarra.ResumeLayout(False)
        Me.tlbarBarra.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
