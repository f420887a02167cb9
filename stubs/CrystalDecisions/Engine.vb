' Stand-in for Crystal Reports' engine: a report is the sections and parameter fields listed in its
' embedded .rpt text resource (lines "section NAME" and "parameter NAME"; "#" starts a comment).
Option Strict On

Imports System.Collections.ObjectModel
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: its definition is read from the embedded resource on first use.</summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _reportDefinition As ReportDefinition
        Private _dataDefinition As DataDefinition

        ''' <summary>Name of the embedded resource holding the definition; Nothing for an empty report.</summary>
        Friend Overridable ReadOnly Property DefinitionResourceName() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                EnsureLoaded()
                Return _reportDefinition
            End Get
        End Property

        ''' <summary>
        ''' The returned list is read-only and has no lookup by name, unlike Crystal's
        ''' ParameterFieldDefinitions, which can be indexed by field name; to reach a field by name,
        ''' use SetParameterValue.
        ''' </summary>
        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                EnsureLoaded()
                Return _dataDefinition
            End Get
        End Property

        ''' <summary>Sets the value of the parameter field called name, whatever its case.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            For Each field As IParameterField In DataDefinition.ParameterFields
                If String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    DirectCast(field, ParameterField).SetValue(value)
                    Return
                End If
            Next
            Throw New ArgumentException("The report " & Me.GetType().Name & " has no parameter field named '" & name & "'.", "name")
        End Sub

        Private Sub EnsureLoaded()
            If _reportDefinition IsNot Nothing Then Return
            Dim sections As New List(Of Section)
            Dim fields As New List(Of IParameterField)
            Dim resource As String = DefinitionResourceName
            If resource IsNot Nothing Then
                Dim assembly As System.Reflection.Assembly = Me.GetType().Assembly
                Dim stream As System.IO.Stream = assembly.GetManifestResourceStream(resource)
                If stream Is Nothing Then
                    Throw New InvalidOperationException("The report resource '" & resource & "' is not embedded in " & assembly.GetName().Name & ".")
                End If
                Using reader As New System.IO.StreamReader(stream)
                    Dim lineNumber As Integer = 0
                    Dim line As String = reader.ReadLine()
                    While line IsNot Nothing
                        lineNumber += 1
                        Dim text As String = line.Trim()
                        If text.Length > 0 AndAlso Not text.StartsWith("#") Then
                            Dim parts As String() = text.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                            If parts.Length = 2 AndAlso parts(0) = "section" Then
                                sections.Add(New Section(parts(1)))
                            ElseIf parts.Length = 2 AndAlso parts(0) = "parameter" Then
                                If fields.Exists(Function(f) String.Equals(f.Name, parts(1), StringComparison.OrdinalIgnoreCase)) Then
                                    Throw New InvalidOperationException(resource & " line " & lineNumber & ": parameter '" & parts(1) & "' is defined twice.")
                                End If
                                fields.Add(New ParameterField(parts(1)))
                            Else
                                Throw New InvalidOperationException(resource & " line " & lineNumber & ": expected 'section NAME' or 'parameter NAME', found '" & text & "'.")
                            End If
                        End If
                        line = reader.ReadLine()
                    End While
                End Using
            End If
            _dataDefinition = New DataDefinition(fields.AsReadOnly())
            _reportDefinition = New ReportDefinition(sections.AsReadOnly())
        End Sub
    End Class

    ''' <summary>A report typed over an embedded resource, named by FullResourceName.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property FullResourceName() As String
        Public Overridable Property NewGenerator() As Boolean

        Friend Overrides ReadOnly Property DefinitionResourceName() As String
            Get
                Return FullResourceName
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As ReadOnlyCollection(Of Section)

        Friend Sub New(ByVal sections As ReadOnlyCollection(Of Section))
            _sections = sections
        End Sub

        ''' <summary>The sections in the order of the .rpt.</summary>
        Public ReadOnly Property Sections() As ReadOnlyCollection(Of Section)
            Get
                Return _sections
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Private ReadOnly _parameterFields As ReadOnlyCollection(Of IParameterField)

        Friend Sub New(ByVal parameterFields As ReadOnlyCollection(Of IParameterField))
            _parameterFields = parameterFields
        End Sub

        ''' <summary>The parameter fields in the order of the .rpt.</summary>
        Public ReadOnly Property ParameterFields() As ReadOnlyCollection(Of IParameterField)
            Get
                Return _parameterFields
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property
    End Class

    Friend Class ParameterField
        Implements IParameterField

        Private ReadOnly _name As String
        Private _currentValue As Object

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name() As String Implements IParameterField.Name
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property CurrentValue() As Object Implements IParameterField.CurrentValue
            Get
                Return _currentValue
            End Get
        End Property

        Friend Sub SetValue(ByVal value As Object)
            _currentValue = value
        End Sub
    End Class

End Namespace
