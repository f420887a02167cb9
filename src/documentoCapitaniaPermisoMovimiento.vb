Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports MdlGeneralesEX.mdlGenerales
Imports Infragistics.Win.UltraWinEditors

Partial Public Class documentoCapitaniaPermisoMovimiento
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    Dim objParent As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components stays Nothing when the designer adds none, and managed objects are released
        ' only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
