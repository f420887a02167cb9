' Stand-in for Crystal Reports' Windows Forms viewer: it lists the report's parameter fields and values.
Option Strict On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Control

        Private ReadOnly _list As New Global.System.Windows.Forms.ListView()
        Private _reportSource As ReportDocument

        Public Sub New()
            _list.Dock = Global.System.Windows.Forms.DockStyle.Fill
            _list.View = Global.System.Windows.Forms.View.Details
            _list.FullRowSelect = True
            _list.GridLines = True
            _list.HeaderStyle = Global.System.Windows.Forms.ColumnHeaderStyle.Nonclickable
            _list.Columns.Add("Parámetro", 160)
            _list.Columns.Add("Valor", 400)
            Controls.Add(_list)
        End Sub

        ''' <summary>
        ''' The report shown: a ReportDocument, whose parameter fields are listed in the report's
        ''' order with the values set so far. Nothing clears the list.
        ''' </summary>
        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                If value IsNot Nothing AndAlso Not TypeOf value Is ReportDocument Then
                    Throw New ArgumentException("ReportSource must be a ReportDocument or Nothing, not " & value.GetType().FullName & ".", "value")
                End If
                _reportSource = DirectCast(value, ReportDocument)
                _list.BeginUpdate()
                _list.Items.Clear()
                If _reportSource IsNot Nothing Then
                    For Each field As IParameterField In _reportSource.DataDefinition.ParameterFields
                        _list.Items.Add(New Global.System.Windows.Forms.ListViewItem(New String() {field.Name, Convert.ToString(field.CurrentValue)}))
                    Next
                End If
                _list.EndUpdate()
            End Set
        End Property
    End Class

End Namespace
