<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblBuscar As System.Windows.Forms.Label
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents lstAvisos As System.Windows.Forms.ListView
    Friend WithEvents colViaje As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBuque As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBandera As System.Windows.Forms.ColumnHeader
    Friend WithEvents colOrigen As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDestino As System.Windows.Forms.ColumnHeader
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblBuscar = New System.Windows.Forms.Label
        Me.txtBuscar = New System.Windows.Forms.TextBox
        Me.lstAvisos = New System.Windows.Forms.ListView
        Me.colViaje = New System.Windows.Forms.ColumnHeader
        Me.colBuque = New System.Windows.Forms.ColumnHeader
        Me.colBandera = New System.Windows.Forms.ColumnHeader
        Me.colOrigen = New System.Windows.Forms.ColumnHeader
        Me.colDestino = New System.Windows.Forms.ColumnHeader
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblBuscar
        '
        Me.lblBuscar.AutoSize = True
        Me.lblBuscar.Location = New System.Drawing.Point(12, 15)
        Me.lblBuscar.Name = "lblBuscar"
        Me.lblBuscar.Text = "Viaje o buque"
        '
        'txtBuscar
        '
        Me.txtBuscar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBuscar.Location = New System.Drawing.Point(100, 12)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(200, 20)
        Me.txtBuscar.TabIndex = 0
        '
        'lstAvisos
        '
        Me.lstAvisos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colViaje, Me.colBuque, Me.colBandera, Me.colOrigen, Me.colDestino})
        Me.lstAvisos.FullRowSelect = True
        Me.lstAvisos.HideSelection = False
        Me.lstAvisos.Location = New System.Drawing.Point(12, 40)
        Me.lstAvisos.MultiSelect = False
        Me.lstAvisos.Name = "lstAvisos"
        Me.lstAvisos.Size = New System.Drawing.Size(520, 200)
        Me.lstAvisos.TabIndex = 1
        Me.lstAvisos.View = System.Windows.Forms.View.Details
        Me.colViaje.Text = "Viaje"
        Me.colViaje.Width = 100
        Me.colBuque.Text = "Buque"
        Me.colBuque.Width = 140
        Me.colBandera.Text = "Bandera"
        Me.colBandera.Width = 100
        Me.colOrigen.Text = "Origen"
        Me.colOrigen.Width = 80
        Me.colDestino.Text = "Destino"
        Me.colDestino.Width = 80
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(376, 250)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "Aceptar"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(457, 250)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancelar"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(544, 285)
        Me.Controls.Add(Me.lblBuscar)
        Me.Controls.Add(Me.txtBuscar)
        Me.Controls.Add(Me.lstAvisos)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Avisos de Arribo"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
