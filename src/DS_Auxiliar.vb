' Holds an in-memory DataSet with five typed tables whose columns are all strings: PAISES, Viajes,
' MUELLES, ViajesCorto and PUERTOS. Each nested table class creates its columns once and keeps
' them in fields that InitVars rebinds by name. It builds its typed rows through NewRowFromBuilder
' and re-raises the base row events as typed events. Each row class reads and writes its columns
' through those cached references and turns a DBNull read into a StrongTypingException.
' DS_Auxiliar keeps one field per table, rebinds them after deserialization, XML reads, cloning
' and table removal, and supplies XML schemas to XmlSerializer. Option Compare Text makes string =
' and <> in this file ignore case.
Option Compare Text
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Auxiliar"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the PAISES table. InitClass sets it when a new instance builds its schema,
    ''' and InitVars sets it afterwards. It is Nothing whenever MyBase.Tables holds no table named
    ''' PAISES, for example after that table has been removed.
    ''' </summary>
    Private tablePAISES As PAISESDataTable
    
    ''' <summary>
    ''' Typed handle on the Viajes table, returned by the Viajes property; kept in step with
    ''' MyBase.Tables by InitClass and InitVars.
    ''' </summary>
    Private tableViajes As ViajesDataTable
    
    ''' <summary>
    ''' Typed handle on the MUELLES table; InitVars resets it by looking the name up again, so it
    ''' never outlives a removal of that table.
    ''' </summary>
    Private tableMUELLES As MUELLESDataTable
    
    ''' <summary>
    ''' Typed handle on the ViajesCorto table; like the others, it is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Private tableViajesCorto As ViajesCortoDataTable
    
    ''' <summary>
    ''' Typed handle on the PUERTOS table; read by the PUERTOS property and rebound by name in
    ''' InitVars.
    ''' </summary>
    Private tablePUERTOS As PUERTOSDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema. Clone
    ''' copies it by hand because the value lives in this private field rather than in base DataSet
    ''' state.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Default constructor. It builds the five tables inside BeginInit/EndInit, then hooks
    ''' SchemaChanged to both the table and the relation collections. The handlers are attached
    ''' after InitClass has added the tables, and SchemaChanged reacts only to removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections; each AddHandler registers it once on its
        ' own collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It passes False as the base constructor's third argument and
    ''' then handles the schema itself in one of two ways. The binary path only rebinds fields. The
    ''' XML path rebuilds typed tables from the serialized schema text before GetSerializationData
    ''' loads the rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payload: InitVars(False) points the five typed fields at whatever tables the
        ' collection holds under those names and skips the per-table InitVars calls. Return leaves
        ' before the XML path, so the collection handlers are attached here as well.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path reads the schema text stored under the key "XmlSchema".
        ' SerializationInfo.GetValue throws if that key is absent, so a payload without it cannot
        ' be loaded here.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema text is parsed into a throwaway plain DataSet. Only the
        ' five known table names are wrapped in typed shells. Any other table in the schema still
        ' arrives later through Merge, but as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each typed shell copies only table-level settings from the parsed table, through the
            ' Friend constructors. Its column set is still empty here; the Merge below fills it.
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("Viajes")) Is Nothing) Then
                MyBase.Tables.Add(New ViajesDataTable(ds.Tables("Viajes")))
            End If
            If (Not (ds.Tables("MUELLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDataTable(ds.Tables("MUELLES")))
            End If
            If (Not (ds.Tables("ViajesCorto")) Is Nothing) Then
                MyBase.Tables.Add(New ViajesCortoDataTable(ds.Tables("ViajesCorto")))
            End If
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            ' The parsed DataSet's name, prefix, namespace, locale, case rule and constraint
            ' setting replace the values this instance had, so the rebuilt DataSet matches the one
            ' that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into the empty typed shells the columns,
            ' constraints and relations they lack. With preserveChanges False, incoming values
            ' take precedence. The parsed DataSet holds schema only, so no rows arrive in this
            ' step.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinding has to follow Merge, because only then do the typed tables contain their
            ' named columns. Called earlier, InitVars would leave every column field Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema text is read straight into this instance instead of
            ' through a plain DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' On both XML branches the schema exists before this call, so GetSerializationData has
        ' columns to load the serialized rows into.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for PAISES. It returns the cached field, so it is Nothing if the table was
    ''' removed or was absent from a deserialized schema. It is hidden from the property grid, but
    ''' designer serialization writes out its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAISES() As PAISESDataTable
        Get
            Return Me.tablePAISES
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for Viajes; the same caching rule applies, so check for Nothing after
    ''' schema-changing operations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Viajes() As ViajesDataTable
        Get
            Return Me.tableViajes
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for MUELLES, backed by the field that InitVars rebinds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MUELLES() As MUELLESDataTable
        Get
            Return Me.tableMUELLES
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for ViajesCorto; it reflects the last InitClass or InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViajesCorto() As ViajesCortoDataTable
        Get
            Return Me.tableViajesCorto
        End Get
    End Property
    
    ''' <summary>
    ''' Typed accessor for PUERTOS; the return value becomes Nothing once SchemaChanged has run
    ''' after a removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PUERTOS() As PUERTOSDataTable
        Get
            Return Me.tablePUERTOS
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with the private field. The constructor and ReadXmlSerializable
    ''' decide their branch from the incoming payload through DetermineSchemaSerializationMode, not
    ''' from this value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization. It returns the same base
    ''' collection, so a table taken from it is the typed instance but typed as DataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same designer reason as Tables. InitClass creates no relations, so the
    ''' collection starts empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook that rebuilds the schema on an existing instance by running InitClass inside
    ''' BeginInit/EndInit. It expects none of the five tables to be present yet, because Tables.Add
    ''' rejects a second table with the same name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone copies structure but no rows. Base Clone creates the new instance and its tables.
    ''' InitVars then points the clone's typed fields at the clone's own tables, never at this
    ''' instance's. The serialization mode is copied explicitly because base Clone does not see the
    ''' private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_Auxiliar = CType(MyBase.Clone,DS_Auxiliar)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops designers from persisting the Tables collection; the tables are
    ''' reached through their typed properties instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from persisting Relations, which InitClass leaves empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' IXmlSerializable read path. It asks the reader whether a schema is included. With a schema,
    ''' Reset wipes the tables InitClass made and the whole document is read into a plain DataSet.
    ''' The five known tables are then rewrapped as typed shells, and Merge copies schema and rows.
    ''' Without a schema, the XML is read into the existing typed tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset must come before the typed shells are added. The constructor already created
            ' tables with the same five names, and Tables.Add would refuse duplicates.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Unlike the deserializing constructor, this plain DataSet receives data as well as
            ' schema, so the Merge below also brings in rows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("Viajes")) Is Nothing) Then
                MyBase.Tables.Add(New ViajesDataTable(ds.Tables("Viajes")))
            End If
            If (Not (ds.Tables("MUELLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDataTable(ds.Tables("MUELLES")))
            End If
            If (Not (ds.Tables("ViajesCorto")) Is Nothing) Then
                MyBase.Tables.Add(New ViajesCortoDataTable(ds.Tables("ViajesCorto")))
            End If
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            ' DataSet-level settings come from the document being read, replacing those InitClass
            ' set on this instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge fills the typed shells with columns, constraints and rows. Tables outside the
            ' five names are added as plain DataTables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema: the data goes into the tables built by InitClass. InitVars then
            ' rebinds the dataset fields and, through InitVars(True), each table's column fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema as an XmlSchema object by a round trip. WriteXmlSchema writes the schema
    ''' as text into a memory stream, the stream is rewound, and XmlSchema.Read parses it back. The
    ''' static schema providers compare this object against the schemas already in a set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because writing leaves the position at the end; reading from there
        ' would find no schema content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebinding: passes True so every table that is present also rebinds its own column
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up each of the five tables by name in MyBase.Tables and casts it to its typed class. A
    ''' missing name yields Nothing and leaves that field Nothing. CType throws InvalidCastException
    ''' if a table of that name exists but is not of the typed class. With initTable True, each
    ''' table found also rebinds its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePAISES = CType(MyBase.Tables("PAISES"),PAISESDataTable)
        ' False only on the binary deserialization path; every other caller goes through
        ' InitVars() and passes True.
        If (initTable = true) Then
            If (Not (Me.tablePAISES) Is Nothing) Then
                Me.tablePAISES.InitVars
            End If
        End If
        Me.tableViajes = CType(MyBase.Tables("Viajes"),ViajesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViajes) Is Nothing) Then
                Me.tableViajes.InitVars
            End If
        End If
        Me.tableMUELLES = CType(MyBase.Tables("MUELLES"),MUELLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMUELLES) Is Nothing) Then
                Me.tableMUELLES.InitVars
            End If
        End If
        Me.tableViajesCorto = CType(MyBase.Tables("ViajesCorto"),ViajesCortoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViajesCorto) Is Nothing) Then
                Me.tableViajesCorto.InitVars
            End If
        End If
        Me.tablePUERTOS = CType(MyBase.Tables("PUERTOS"),PUERTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePUERTOS) Is Nothing) Then
                Me.tablePUERTOS.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema of a new instance. It sets the DataSet name, an empty prefix, the
    ''' namespace and constraint enforcement, then creates the five typed tables in a fixed order.
    ''' Each table is stored in its field and added to the base collection. The tables' own
    ''' constructors create their columns, so no column work happens here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_Auxiliar"
        Me.Prefix = ""
        ' The schema providers also read this namespace, both for the DataSet's xs:any and for the
        ' fixed "namespace" attribute on each table type. Changing it therefore changes the
        ' published schema.
        Me.Namespace = "http://tempuri.org/DS_Auxiliar.xsd"
        Me.EnforceConstraints = true
        ' Sets the overridden property, so the private field holds IncludeSchema even after
        ' InitializeDerivedDataSet runs.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePAISES = New PAISESDataTable
        MyBase.Tables.Add(Me.tablePAISES)
        Me.tableViajes = New ViajesDataTable
        MyBase.Tables.Add(Me.tableViajes)
        Me.tableMUELLES = New MUELLESDataTable
        MyBase.Tables.Add(Me.tableMUELLES)
        Me.tableViajesCorto = New ViajesCortoDataTable
        MyBase.Tables.Add(Me.tableViajesCorto)
        Me.tablePUERTOS = New PUERTOSDataTable
        MyBase.Tables.Add(Me.tablePUERTOS)
    End Sub
    
    ''' <summary>
    ''' Private ShouldSerialize methods follow the component-model naming rule ShouldSerialize plus
    ''' property name. Returning False tells designers not to persist the matching typed table
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAISES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViajes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMUELLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViajesCorto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePUERTOS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles collection changes for both Tables and Relations. Only Remove triggers InitVars, so
    ''' after a table is removed its typed property returns Nothing rather than a table no longer in
    ''' this DataSet. Add and Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Static schema provider named by the XmlSchemaProvider attribute on the class. It describes
    ''' the DataSet element as a sequence holding one xs:any in this DataSet's namespace. It also
    ''' makes sure the set xs holds the DataSet's own schema. The schema is added unless a schema
    ''' under the same target namespace is already there and passes the byte comparison below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and its schema; it holds no rows.
        Dim ds As DS_Auxiliar = New DS_Auxiliar
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already has schemas under this target namespace, each one is written to a
        ' stream and compared with this DataSet's schema before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 receives this DataSet's schema once. s2 is truncated and refilled for every
                ' candidate schema.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The byte comparison runs only for candidates of the same length; a different
                    ' length moves straight on to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while their bytes match. Example: two 4-byte
                        ' streams that differ at the second byte stop with s1.Position at 2, which
                        ' is not the length of 4, so that candidate is passed over.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The type is returned without
                        ' adding another copy, and the Finally block still closes both streams.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs whether the loop returned early or finished, so both memory streams are
                ' closed on every path out of the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent from the set or no candidate matched; the schema
        ' is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four PAISES row events; handlers receive the table as sender and a
    ''' PAISESRowChangeEvent with the typed row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PAISESRowChangeEventHandler(ByVal sender As Object, ByVal e As PAISESRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the Viajes row events, carrying a ViajesRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ViajesRowChangeEventHandler(ByVal sender As Object, ByVal e As ViajesRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the MUELLES row events, carrying a MUELLESRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MUELLESRowChangeEventHandler(ByVal sender As Object, ByVal e As MUELLESRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the ViajesCorto row events, carrying a ViajesCortoRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ViajesCortoRowChangeEventHandler(ByVal sender As Object, ByVal e As ViajesCortoRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the PUERTOS row events, carrying a PUERTOSRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PUERTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As PUERTOSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAISESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references for typed access. InitClass creates them, and InitVars rebinds
        ''' them by name after cloning or deserialization. The names "PAIS", "NOM_PAIS" and "PAISM3"
        ''' must therefore stay identical in InitClass, InitVars and the row class.
        ''' </summary>
        Private columnPAIS As Global.System.Data.DataColumn
        
        Private columnNOM_PAIS As Global.System.Data.DataColumn
        
        Private columnPAISM3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Constructor for new tables. It sets the name the DataSet looks this table up by, then
        ''' creates the three columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAISES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Shell constructor used when DS_Auxiliar rewraps a plain table. It copies name, prefix
        ''' and minimum capacity. Case sensitivity, locale and namespace are copied only when they
        ''' differ from the source DataSet's, otherwise the typed table keeps the values it was
        ''' created with. No columns are created; Merge supplies them. The source table must belong
        ''' to a DataSet, because its DataSet property is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects that are both
            ' named "es-ES" count as the same and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Under Option Compare Text a table namespace of "Abc" against a DataSet namespace of
            ' "abc" compares equal, so no namespace is copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor. The base restores columns and rows, and InitVars then binds
        ''' the column fields by name, since InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached PAIS column, or Nothing if InitVars ran on a table without a column
        ''' of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOM_PAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_PAIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISM3
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted until AcceptChanges; rows removed
        ''' through RemovePAISESRow leave the count at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to PAISESRow, which holds because NewRowFromBuilder builds the rows
        ''' of this table as PAISESRow. An index outside 0 to Count minus 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAISESRow
            Get
                Return CType(Me.Rows(index),PAISESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after its base
        ''' event. The Changing and Deleting events fire before the change is applied; Changed and
        ''' Deleted fire after it.
        ''' </summary>
        Public Event PAISESRowChanging As PAISESRowChangeEventHandler
        
        Public Event PAISESRowChanged As PAISESRowChangeEventHandler
        
        Public Event PAISESRowDeleting As PAISESRowChangeEventHandler
        
        Public Event PAISESRowDeleted As PAISESRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a detached row from NewPAISESRow; Rows.Add rejects a row that already belongs
        ''' to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAISESRow(ByVal row As PAISESRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call. NewRow gives a detached typed row, and ItemArray
        ''' fills the columns by position in InitClass order: PAIS, NOM_PAIS, PAISM3. Rows.Add then
        ''' attaches the row and fires Changing and Changed with action Add. A Nothing argument
        ''' leaves that column at its default, which is DBNull here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAISESRow(ByVal PAIS As String, ByVal NOM_PAIS As String, ByVal PAISM3 As String) As PAISESRow
            Dim rowPAISESRow As PAISESRow = CType(Me.NewRow,PAISESRow)
            Dim columnValuesArray() As Object = New Object() {PAIS, NOM_PAIS, PAISM3}
            rowPAISESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAISESRow)
            Return rowPAISESRow
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the table directly. Items come from Rows in collection order and are
        ''' PAISESRow objects typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone copies structure but no rows. Base Clone creates the new table through
        ''' CreateInstance, and InitVars rebinds the clone's column fields to its own columns
        ''' instead of this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAISESDataTable = CType(MyBase.Clone,PAISESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that create a new table of this kind, such as Clone, produce a
        ''' PAISESDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAISESDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the three fields by exact name; DataColumnCollection returns Nothing for a name
        ''' it does not hold, and that Nothing is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPAIS = MyBase.Columns("PAIS")
            Me.columnNOM_PAIS = MyBase.Columns("NOM_PAIS")
            Me.columnPAISM3 = MyBase.Columns("PAISM3")
        End Sub
        
        ''' <summary>
        ''' Creates three String columns with no expression and MappingType.Element, so each value
        ''' is written to XML as a child element. The add order fixes the positions that
        ''' AddPAISESRow's ItemArray relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPAIS = New Global.System.Data.DataColumn("PAIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIS)
            Me.columnNOM_PAIS = New Global.System.Data.DataColumn("NOM_PAIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_PAIS)
            Me.columnPAISM3 = New Global.System.Data.DataColumn("PAISM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAISM3)
        End Sub
        
        ''' <summary>
        ''' Returns a detached PAISESRow whose columns are all DBNull. It joins the table only
        ''' through AddPAISESRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAISESRow() As PAISESRow
            Return CType(Me.NewRow,PAISESRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this for every row it creates. Returning PAISESRow is what makes the casts
        ''' in Item, NewPAISESRow and AddPAISESRow valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAISESRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports PAISESRow as the row type, which the base uses when it allocates typed row
        ''' arrays, for example for Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAISESRow)
        End Function
        
        ''' <summary>
        ''' Raises the base RowChanged first, then the typed event. Checking the hidden
        ''' PAISESRowChangedEvent delegate avoids building an event object when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAISESRowChangedEvent) Is Nothing) Then
                RaiseEvent PAISESRowChanged(Me, New PAISESRowChangeEvent(CType(e.Row,PAISESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, raised before the pending add or edit is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAISESRowChangingEvent) Is Nothing) Then
                RaiseEvent PAISESRowChanging(Me, New PAISESRowChangeEvent(CType(e.Row,PAISESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted. The row is already marked Deleted, so its current
        ''' values can no longer be read through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAISESRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAISESRowDeleted(Me, New PAISESRowChangeEvent(CType(e.Row,PAISESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAISESRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAISESRowDeleting(Me, New PAISESRowChangeEvent(CType(e.Row,PAISESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so it leaves Count at once and
        ''' is not kept as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAISESRow(ByVal row As PAISESRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider used when XmlSerializer handles this table on its own. The type is a
        ''' sequence of an optional, unbounded xs:any from the XML Schema namespace followed by one
        ''' required xs:any from the diffgram namespace, both processed laxly. Fixed "namespace" and
        ''' "tableTypeName" attributes are added to it. The DataSet schema is added to xs by the
        ''' same duplicate check as at DataSet level.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs "unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, unlike the optional schema elements
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Fixes the type name to this class's name, PAISESDataTable.
            attribute2.FixedValue = "PAISESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adds the DataSet schema only if no schema under the same target namespace already
            ' matches it in the byte comparison below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched; the set then holds the DataSet schema
            ' before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Eleven cached String columns, rebound by name from "Vid" through "Muelle". A column
        ''' rename must be made in InitClass, InitVars and ViajesRow together.
        ''' </summary>
        Private columnVid As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private columnEtf As Global.System.Data.DataColumn
        
        Private columnCaladoProa As Global.System.Data.DataColumn
        
        Private columnCaladoPopa As Global.System.Data.DataColumn
        
        Private columnTRN As Global.System.Data.DataColumn
        
        Private columnTRB As Global.System.Data.DataColumn
        
        Private columnNaviera As Global.System.Data.DataColumn
        
        Private columnBandera As Global.System.Data.DataColumn
        
        Private columnMuelle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "Viajes", the key that DS_Auxiliar.InitVars and the XML rewrap code look
        ''' it up by, then builds the eleven columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Viajes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rewrap constructor for a plain "Viajes" table. It copies table settings, copying case
        ''' sensitivity, locale and namespace only where they differ from the source DataSet, and
        ''' leaves the column set empty for Merge to fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table's CaseSensitive setting governs sorting, searching and filtering on its
            ' strings; it is copied only when the source table overrides its DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization keeps the columns and rows the base restored and only rebinds the eleven
        ''' fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column handles for filters, sorts or bindings on Viajes. Each is the object bound by
        ''' InitClass or InitVars, and is Nothing if that column is missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaladoProaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaladoProa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaladoPopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaladoPopa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaviera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BanderaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBandera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MuelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMuelle
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including those marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Position-based typed indexer; the row at a given index shifts when an earlier row is
        ''' removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViajesRow
            Get
                Return CType(Me.Rows(index),ViajesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed mirrors of RowChanging, RowChanged, RowDeleting and RowDeleted, each carrying a
        ''' ViajesRow.
        ''' </summary>
        Public Event ViajesRowChanging As ViajesRowChangeEventHandler
        
        Public Event ViajesRowChanged As ViajesRowChangeEventHandler
        
        Public Event ViajesRowDeleting As ViajesRowChangeEventHandler
        
        Public Event ViajesRowDeleted As ViajesRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches an existing detached ViajesRow and fires the same events as the value overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddViajesRow(ByVal row As ViajesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and attaches a row from eleven strings. The array keeps the order Vid, Buque,
        ''' Eta, Etf, CaladoProa, CaladoPopa, TRN, TRB, Naviera, Bandera, Muelle, because ItemArray
        ''' assigns by position. Example: AddViajesRow("7", "B", ...) stores "7" in Vid and "B" in
        ''' Buque.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddViajesRow(ByVal Vid As String, ByVal Buque As String, ByVal Eta As String, ByVal Etf As String, ByVal CaladoProa As String, ByVal CaladoPopa As String, ByVal TRN As String, ByVal TRB As String, ByVal Naviera As String, ByVal Bandera As String, ByVal Muelle As String) As ViajesRow
            Dim rowViajesRow As ViajesRow = CType(Me.NewRow,ViajesRow)
            Dim columnValuesArray() As Object = New Object() {Vid, Buque, Eta, Etf, CaladoProa, CaladoPopa, TRN, TRB, Naviera, Bandera, Muelle}
            rowViajesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViajesRow)
            Return rowViajesRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows in collection order, including Deleted rows; reading a deleted row's
        ''' current values through the typed properties throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns an empty ViajesDataTable with the eleven-column structure and column fields
        ''' bound to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViajesDataTable = CType(MyBase.Clone,ViajesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory override that keeps tables the base creates from this one typed as
        ''' ViajesDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViajesDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the eleven fields by exact name. A missing column leaves its field Nothing
        ''' rather than raising an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVid = MyBase.Columns("Vid")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnEta = MyBase.Columns("Eta")
            Me.columnEtf = MyBase.Columns("Etf")
            Me.columnCaladoProa = MyBase.Columns("CaladoProa")
            Me.columnCaladoPopa = MyBase.Columns("CaladoPopa")
            Me.columnTRN = MyBase.Columns("TRN")
            Me.columnTRB = MyBase.Columns("TRB")
            Me.columnNaviera = MyBase.Columns("Naviera")
            Me.columnBandera = MyBase.Columns("Bandera")
            Me.columnMuelle = MyBase.Columns("Muelle")
        End Sub
        
        ''' <summary>
        ''' Creates all eleven columns as String elements with no default. Every value is therefore
        ''' stored, sorted and compared as text; for example "10" sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVid)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnEta = New Global.System.Data.DataColumn("Eta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEta)
            Me.columnEtf = New Global.System.Data.DataColumn("Etf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtf)
            Me.columnCaladoProa = New Global.System.Data.DataColumn("CaladoProa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaladoProa)
            Me.columnCaladoPopa = New Global.System.Data.DataColumn("CaladoPopa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaladoPopa)
            Me.columnTRN = New Global.System.Data.DataColumn("TRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRN)
            Me.columnTRB = New Global.System.Data.DataColumn("TRB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRB)
            Me.columnNaviera = New Global.System.Data.DataColumn("Naviera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaviera)
            Me.columnBandera = New Global.System.Data.DataColumn("Bandera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBandera)
            Me.columnMuelle = New Global.System.Data.DataColumn("Muelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMuelle)
        End Sub
        
        ''' <summary>
        ''' Returns a new detached ViajesRow whose eleven columns are DBNull until they are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewViajesRow() As ViajesRow
            Return CType(Me.NewRow,ViajesRow)
        End Function
        
        ''' <summary>
        ''' Every row made by NewRow on this table is a ViajesRow, so the casts elsewhere in this
        ''' class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViajesRow(builder)
        End Function
        
        ''' <summary>
        ''' Exposes ViajesRow as the row type for base operations that allocate typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViajesRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged runs first, then the typed event if a handler is attached; the row
        ''' arrives already cast to ViajesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ViajesRowChangedEvent) Is Nothing) Then
                RaiseEvent ViajesRowChanged(Me, New ViajesRowChangeEvent(CType(e.Row,ViajesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before an add or edit is committed, after the base RowChanging listeners.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ViajesRowChangingEvent) Is Nothing) Then
                RaiseEvent ViajesRowChanging(Me, New ViajesRowChangeEvent(CType(e.Row,ViajesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted, so handlers should not read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ViajesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ViajesRowDeleted(Me, New ViajesRowChangeEvent(CType(e.Row,ViajesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ViajesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ViajesRowDeleting(Me, New ViajesRowChangeEvent(CType(e.Row,ViajesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row immediately instead of marking it Deleted, so Count drops at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveViajesRow(ByVal row As ViajesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider for Viajes. It has the same sequence and attribute shape as
        ''' the other table providers, with tableTypeName fixed to "ViajesDataTable".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ViajesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checks existing schemas under the DataSet's target namespace before adding it to the
            ' set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The DataSet schema is added to the set when no existing copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesCortoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Four String columns. Vid, Buque and Eta reuse names from Viajes and niddocumento is its
        ''' own. InitClass defines no relation between the two tables, so neither constrains the
        ''' other.
        ''' </summary>
        Private columnVid As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private columnniddocumento As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "ViajesCorto", the key DS_Auxiliar uses for lookup and rewrapping, then
        ''' builds its four columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViajesCorto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rewrap constructor: copies table-level settings from the parsed "ViajesCorto" table,
        ''' overriding case, locale and namespace only where the source differs from its DataSet.
        ''' Columns come later from Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' After the base restores the serialized table, InitVars binds the four column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEta
            End Get
        End Property
        
        ''' <summary>
        ''' Column handle for niddocumento; the lowercase name must match the one used in InitClass
        ''' and InitVars exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property niddocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnniddocumento
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional access; throws for an index outside the row range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViajesCortoRow
            Get
                Return CType(Me.Rows(index),ViajesCortoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events carrying a ViajesCortoRow, raised after the matching base events.
        ''' </summary>
        Public Event ViajesCortoRowChanging As ViajesCortoRowChangeEventHandler
        
        Public Event ViajesCortoRowChanged As ViajesCortoRowChangeEventHandler
        
        Public Event ViajesCortoRowDeleting As ViajesCortoRowChangeEventHandler
        
        Public Event ViajesCortoRowDeleted As ViajesCortoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddViajesCortoRow(ByVal row As ViajesCortoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Positional fill in the order Vid, Buque, Eta, niddocumento; swapping two arguments
        ''' silently stores each value in the other column, since all four are strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddViajesCortoRow(ByVal Vid As String, ByVal Buque As String, ByVal Eta As String, ByVal niddocumento As String) As ViajesCortoRow
            Dim rowViajesCortoRow As ViajesCortoRow = CType(Me.NewRow,ViajesCortoRow)
            Dim columnValuesArray() As Object = New Object() {Vid, Buque, Eta, niddocumento}
            rowViajesCortoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViajesCortoRow)
            Return rowViajesCortoRow
        End Function
        
        ''' <summary>
        ''' Enumerates rows as Object; each item is a ViajesCortoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Empty copy with the four columns and freshly bound fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViajesCortoDataTable = CType(MyBase.Clone,ViajesCortoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViajesCortoDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the four fields by name; a missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVid = MyBase.Columns("Vid")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnEta = MyBase.Columns("Eta")
            Me.columnniddocumento = MyBase.Columns("niddocumento")
        End Sub
        
        ''' <summary>
        ''' Four String element columns with no defaults or constraints, added in the order the
        ''' ItemArray fill expects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVid)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnEta = New Global.System.Data.DataColumn("Eta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEta)
            Me.columnniddocumento = New Global.System.Data.DataColumn("niddocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnniddocumento)
        End Sub
        
        ''' <summary>
        ''' New detached row with all four columns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewViajesCortoRow() As ViajesCortoRow
            Return CType(Me.NewRow,ViajesCortoRow)
        End Function
        
        ''' <summary>
        ''' Builds each row as ViajesCortoRow so the typed casts in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViajesCortoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViajesCortoRow)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged, raised only when a handler exists, after the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ViajesCortoRowChangedEvent) Is Nothing) Then
                RaiseEvent ViajesCortoRowChanged(Me, New ViajesCortoRowChangeEvent(CType(e.Row,ViajesCortoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging, raised before the change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ViajesCortoRowChangingEvent) Is Nothing) Then
                RaiseEvent ViajesCortoRowChanging(Me, New ViajesCortoRowChangeEvent(CType(e.Row,ViajesCortoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted; the row is already marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ViajesCortoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ViajesCortoRowDeleted(Me, New ViajesCortoRowChangeEvent(CType(e.Row,ViajesCortoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting; the values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ViajesCortoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ViajesCortoRowDeleting(Me, New ViajesCortoRowChangeEvent(CType(e.Row,ViajesCortoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Drops the row from the collection at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveViajesCortoRow(ByVal row As ViajesCortoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for ViajesCorto with tableTypeName fixed to "ViajesCortoDataTable"; it
        ''' also registers the DataSet schema in xs unless an existing one matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ViajesCortoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison loop only runs when the set already has a schema under this target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MUELLESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sixteen cached String columns. The field for the key-like MUELLE column also carries the
        ''' caption set at the end of InitClass.
        ''' </summary>
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnLONGITUD As Global.System.Data.DataColumn
        
        Private columnPROFUNDIDAD As Global.System.Data.DataColumn
        
        Private columnAREA As Global.System.Data.DataColumn
        
        Private columnEXCENTOATRAQUE As Global.System.Data.DataColumn
        
        Private columnEXCENTOCABOTAJE As Global.System.Data.DataColumn
        
        Private columnEXCENTOPUERTO As Global.System.Data.DataColumn
        
        Private columnEXCENTODESC As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnMUELLEREF As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnTIPOMUELLE As Global.System.Data.DataColumn
        
        Private columnCOORD As Global.System.Data.DataColumn
        
        Private columnINDICEMUELLE As Global.System.Data.DataColumn
        
        Private columnCBAJA As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "MUELLES" and builds its sixteen columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MUELLES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rewrap constructor for a parsed "MUELLES" table. It copies settings only, and the
        ''' sixteen columns come from Merge, which also brings the source column captions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace comparison uses Option Compare Text, so namespaces differing only in
            ' letter case are treated as the same and not copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization keeps the restored columns and rows and rebinds the sixteen fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the MUELLE column, whose Caption InitClass changes while its ColumnName stays
        ''' "MUELLE".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LONGITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLONGITUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROFUNDIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROFUNDIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXCENTOATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXCENTOATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXCENTOCABOTAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXCENTOCABOTAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXCENTOPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXCENTOPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXCENTODESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXCENTODESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLEREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOMUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDICEMUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDICEMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBAJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBAJA
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including Deleted rows until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional indexer over Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MUELLESRow
            Get
                Return CType(Me.Rows(index),MUELLESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events carrying a MUELLESRow, raised after the base events.
        ''' </summary>
        Public Event MUELLESRowChanging As MUELLESRowChangeEventHandler
        
        Public Event MUELLESRowChanged As MUELLESRowChangeEventHandler
        
        Public Event MUELLESRowDeleting As MUELLESRowChangeEventHandler
        
        Public Event MUELLESRowDeleted As MUELLESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMUELLESRow(ByVal row As MUELLESRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row from sixteen strings assigned by position in InitClass order, from MUELLE
        ''' through CBAJA. The argument list and the array must stay in that order, or values land
        ''' in the wrong columns without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMUELLESRow(ByVal MUELLE As String, ByVal NOMBRE As String, ByVal LONGITUD As String, ByVal PROFUNDIDAD As String, ByVal AREA As String, ByVal EXCENTOATRAQUE As String, ByVal EXCENTOCABOTAJE As String, ByVal EXCENTOPUERTO As String, ByVal EXCENTODESC As String, ByVal OBS As String, ByVal MUELLEREF As String, ByVal STATUS As String, ByVal TIPOMUELLE As String, ByVal COORD As String, ByVal INDICEMUELLE As String, ByVal CBAJA As String) As MUELLESRow
            Dim rowMUELLESRow As MUELLESRow = CType(Me.NewRow,MUELLESRow)
            Dim columnValuesArray() As Object = New Object() {MUELLE, NOMBRE, LONGITUD, PROFUNDIDAD, AREA, EXCENTOATRAQUE, EXCENTOCABOTAJE, EXCENTOPUERTO, EXCENTODESC, OBS, MUELLEREF, STATUS, TIPOMUELLE, COORD, INDICEMUELLE, CBAJA}
            rowMUELLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMUELLESRow)
            Return rowMUELLESRow
        End Function
        
        ''' <summary>
        ''' Enumerates the MUELLESRow objects in collection order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Empty clone with the sixteen columns, caption included, and fields bound to the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MUELLESDataTable = CType(MyBase.Clone,MUELLESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MUELLESDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all sixteen fields by name; each lookup returns Nothing for an absent column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnNOMBRE = MyBase.Columns("NOMBRE")
            Me.columnLONGITUD = MyBase.Columns("LONGITUD")
            Me.columnPROFUNDIDAD = MyBase.Columns("PROFUNDIDAD")
            Me.columnAREA = MyBase.Columns("AREA")
            Me.columnEXCENTOATRAQUE = MyBase.Columns("EXCENTOATRAQUE")
            Me.columnEXCENTOCABOTAJE = MyBase.Columns("EXCENTOCABOTAJE")
            Me.columnEXCENTOPUERTO = MyBase.Columns("EXCENTOPUERTO")
            Me.columnEXCENTODESC = MyBase.Columns("EXCENTODESC")
            Me.columnOBS = MyBase.Columns("OBS")
            Me.columnMUELLEREF = MyBase.Columns("MUELLEREF")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnTIPOMUELLE = MyBase.Columns("TIPOMUELLE")
            Me.columnCOORD = MyBase.Columns("COORD")
            Me.columnINDICEMUELLE = MyBase.Columns("INDICEMUELLE")
            Me.columnCBAJA = MyBase.Columns("CBAJA")
        End Sub
        
        ''' <summary>
        ''' Creates sixteen String element columns with no defaults, in the order that the ItemArray
        ''' fill relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnLONGITUD = New Global.System.Data.DataColumn("LONGITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLONGITUD)
            Me.columnPROFUNDIDAD = New Global.System.Data.DataColumn("PROFUNDIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROFUNDIDAD)
            Me.columnAREA = New Global.System.Data.DataColumn("AREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA)
            Me.columnEXCENTOATRAQUE = New Global.System.Data.DataColumn("EXCENTOATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCENTOATRAQUE)
            Me.columnEXCENTOCABOTAJE = New Global.System.Data.DataColumn("EXCENTOCABOTAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCENTOCABOTAJE)
            Me.columnEXCENTOPUERTO = New Global.System.Data.DataColumn("EXCENTOPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCENTOPUERTO)
            Me.columnEXCENTODESC = New Global.System.Data.DataColumn("EXCENTODESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCENTODESC)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnMUELLEREF = New Global.System.Data.DataColumn("MUELLEREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLEREF)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnTIPOMUELLE = New Global.System.Data.DataColumn("TIPOMUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOMUELLE)
            Me.columnCOORD = New Global.System.Data.DataColumn("COORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOORD)
            Me.columnINDICEMUELLE = New Global.System.Data.DataColumn("INDICEMUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDICEMUELLE)
            Me.columnCBAJA = New Global.System.Data.DataColumn("CBAJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBAJA)
            ' Caption changes only the header shown by bound controls; the column name used by
            ' InitVars, the row properties and XML stays "MUELLE".
            Me.columnMUELLE.Caption = "LLAVE"
        End Sub
        
        ''' <summary>
        ''' New detached MUELLESRow with all sixteen columns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMUELLESRow() As MUELLESRow
            Return CType(Me.NewRow,MUELLESRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce MUELLESRow, so the casts in this class are valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MUELLESRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports MUELLESRow for typed row arrays built by the base.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MUELLESRow)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged after the base event; the event object is built only if someone
        ''' listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MUELLESRowChangedEvent) Is Nothing) Then
                RaiseEvent MUELLESRowChanged(Me, New MUELLESRowChangeEvent(CType(e.Row,MUELLESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging, before the pending change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MUELLESRowChangingEvent) Is Nothing) Then
                RaiseEvent MUELLESRowChanging(Me, New MUELLESRowChangeEvent(CType(e.Row,MUELLESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted, after the row is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MUELLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent MUELLESRowDeleted(Me, New MUELLESRowChangeEvent(CType(e.Row,MUELLESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting, while values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MUELLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent MUELLESRowDeleting(Me, New MUELLESRowChangeEvent(CType(e.Row,MUELLESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright; it is not kept as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMUELLESRow(ByVal row As MUELLESRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for MUELLES with tableTypeName fixed to "MUELLESDataTable"; the DataSet
        ''' schema is added to xs unless a matching copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MUELLESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when this target namespace is already present does the byte comparison run.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PUERTOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Four cached String columns. PAIS repeats a column name from PAISES, but no relation ties
        ''' the two tables, so nothing checks that a PUERTOS.PAIS value exists in PAISES.
        ''' </summary>
        Private columnPUERTO As Global.System.Data.DataColumn
        
        Private columnNOM_PUERTO As Global.System.Data.DataColumn
        
        Private columnPAIS As Global.System.Data.DataColumn
        
        Private columnPUERTOM3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "PUERTOS" and creates its four columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PUERTOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rewrap constructor for a parsed "PUERTOS" table. It copies settings only, overriding
        ''' case, locale and namespace where they differ from the source DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binds the four fields after the base restores the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOM_PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_PUERTO
            End Get
        End Property
        
        ''' <summary>
        ''' Column handle for this table's own PAIS column, distinct from the PAIS column object in
        ''' PAISESDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTOM3
            End Get
        End Property
        
        ''' <summary>
        ''' Includes Deleted rows until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional indexer; the row must be a PUERTOSRow, which NewRowFromBuilder ensures.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PUERTOSRow
            Get
                Return CType(Me.Rows(index),PUERTOSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events carrying a PUERTOSRow.
        ''' </summary>
        Public Event PUERTOSRowChanging As PUERTOSRowChangeEventHandler
        
        Public Event PUERTOSRowChanged As PUERTOSRowChangeEventHandler
        
        Public Event PUERTOSRowDeleting As PUERTOSRowChangeEventHandler
        
        Public Event PUERTOSRowDeleted As PUERTOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPUERTOSRow(ByVal row As PUERTOSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills PUERTO, NOM_PUERTO, PAIS and PUERTOM3 by position, then attaches the row and fires
        ''' its Add events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPUERTOSRow(ByVal PUERTO As String, ByVal NOM_PUERTO As String, ByVal PAIS As String, ByVal PUERTOM3 As String) As PUERTOSRow
            Dim rowPUERTOSRow As PUERTOSRow = CType(Me.NewRow,PUERTOSRow)
            Dim columnValuesArray() As Object = New Object() {PUERTO, NOM_PUERTO, PAIS, PUERTOM3}
            rowPUERTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPUERTOSRow)
            Return rowPUERTOSRow
        End Function
        
        ''' <summary>
        ''' Enumerates the PUERTOSRow objects in collection order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Empty clone with its own bound fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PUERTOSDataTable = CType(MyBase.Clone,PUERTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PUERTOSDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the four fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPUERTO = MyBase.Columns("PUERTO")
            Me.columnNOM_PUERTO = MyBase.Columns("NOM_PUERTO")
            Me.columnPAIS = MyBase.Columns("PAIS")
            Me.columnPUERTOM3 = MyBase.Columns("PUERTOM3")
        End Sub
        
        ''' <summary>
        ''' Four String element columns with no defaults, in ItemArray order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPUERTO = New Global.System.Data.DataColumn("PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO)
            Me.columnNOM_PUERTO = New Global.System.Data.DataColumn("NOM_PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_PUERTO)
            Me.columnPAIS = New Global.System.Data.DataColumn("PAIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIS)
            Me.columnPUERTOM3 = New Global.System.Data.DataColumn("PUERTOM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTOM3)
        End Sub
        
        ''' <summary>
        ''' Detached row with every column DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPUERTOSRow() As PUERTOSRow
            Return CType(Me.NewRow,PUERTOSRow)
        End Function
        
        ''' <summary>
        ''' Supplies PUERTOSRow for each new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PUERTOSRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type used for base typed arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PUERTOSRow)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PUERTOSRowChangedEvent) Is Nothing) Then
                RaiseEvent PUERTOSRowChanged(Me, New PUERTOSRowChangeEvent(CType(e.Row,PUERTOSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging before the change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PUERTOSRowChangingEvent) Is Nothing) Then
                RaiseEvent PUERTOSRowChanging(Me, New PUERTOSRowChangeEvent(CType(e.Row,PUERTOSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted after the row is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PUERTOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent PUERTOSRowDeleted(Me, New PUERTOSRowChangeEvent(CType(e.Row,PUERTOSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting before deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PUERTOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent PUERTOSRowDeleting(Me, New PUERTOSRowChangeEvent(CType(e.Row,PUERTOSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row immediately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePUERTOSRow(ByVal row As PUERTOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for PUERTOS with tableTypeName fixed to "PUERTOSDataTable".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PUERTOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison against existing schemas runs only when this namespace is
            ' already present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The DataSet schema is added when no match was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAISESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached at construction so each property reaches its column object
        ''' directly instead of looking it up by name.
        ''' </summary>
        Private tablePAISES As PAISESDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder. The builder ties the row to its table, so
        ''' Me.Table is already set when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAISES = CType(Me.Table,PAISESDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter reads the row indexer as Object and converts it to String. A DBNull value
        ''' raises InvalidCastException, which is rethrown as StrongTypingException with the
        ''' original as inner exception, so call IsPAISNull first on nullable data. The setter
        ''' writes through the indexer, which raises column change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIS' in table 'PAISES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.PAISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read rule as PAIS: a DBNull NOM_PAIS turns into StrongTypingException rather than
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.NOM_PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOM_PAIS' in table 'PAISES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.NOM_PAISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull PAISM3 makes the getter throw, while an empty string is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.PAISM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAISM3' in table 'PAISES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.PAISM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True while PAIS holds DBNull, which is the state of every column in a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISNull() As Boolean
            Return Me.IsNull(Me.tablePAISES.PAISColumn)
        End Function
        
        ''' <summary>
        ''' After this, the PAIS getter throws until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISNull()
            Me(Me.tablePAISES.PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NOM_PAIS through the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_PAISNull() As Boolean
            Return Me.IsNull(Me.tablePAISES.NOM_PAISColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in NOM_PAIS, raising the usual column change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_PAISNull()
            Me(Me.tablePAISES.NOM_PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PAISM3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISM3Null() As Boolean
            Return Me.IsNull(Me.tablePAISES.PAISM3Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PAISM3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISM3Null()
            Me(Me.tablePAISES.PAISM3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table; every property below goes through its column accessors.
        ''' </summary>
        Private tableViajes As ViajesDataTable
        
        ''' <summary>
        ''' Reached from ViajesDataTable.NewRowFromBuilder; the builder has already bound the row to
        ''' that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViajes = CType(Me.Table,ViajesDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns Vid as text. A DBNull Vid throws StrongTypingException, so test IsVidNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.VidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vid' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.VidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Buque read follows the same DBNull-to-StrongTypingException rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Buque' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.BuqueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Eta is a String column, so the getter returns the stored text without any date parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eta() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.EtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eta' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.EtaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Etf is returned as stored text; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Etf() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.EtfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Etf' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.EtfColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CaladoProa holds text; any numeric use needs conversion by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaladoProa() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.CaladoProaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaladoProa' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.CaladoProaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CaladoPopa holds text as well; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaladoPopa() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.CaladoPopaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaladoPopa' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.CaladoPopaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRN is read as a string; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.TRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRN' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.TRNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRB is read as a string; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRB() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.TRBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRB' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.TRBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naviera read, with the standard DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naviera() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.NavieraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naviera' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.NavieraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bandera read, with the standard DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bandera() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.BanderaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bandera' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.BanderaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Muelle is plain text in this table, with no relation to the MUELLES table defined here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Muelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajes.MuelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Muelle' in table 'Viajes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajes.MuelleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null tests for the eleven Viajes columns go through the cached column objects, avoiding
        ''' a lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVidNull() As Boolean
            Return Me.IsNull(Me.tableViajes.VidColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, after which the Vid getter throws until it is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVidNull()
            Me(Me.tableViajes.VidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableViajes.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableViajes.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtaNull() As Boolean
            Return Me.IsNull(Me.tableViajes.EtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtaNull()
            Me(Me.tableViajes.EtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtfNull() As Boolean
            Return Me.IsNull(Me.tableViajes.EtfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtfNull()
            Me(Me.tableViajes.EtfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaladoProaNull() As Boolean
            Return Me.IsNull(Me.tableViajes.CaladoProaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaladoProaNull()
            Me(Me.tableViajes.CaladoProaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaladoPopaNull() As Boolean
            Return Me.IsNull(Me.tableViajes.CaladoPopaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaladoPopaNull()
            Me(Me.tableViajes.CaladoPopaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRNNull() As Boolean
            Return Me.IsNull(Me.tableViajes.TRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRNNull()
            Me(Me.tableViajes.TRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tableViajes.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tableViajes.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavieraNull() As Boolean
            Return Me.IsNull(Me.tableViajes.NavieraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNavieraNull()
            Me(Me.tableViajes.NavieraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanderaNull() As Boolean
            Return Me.IsNull(Me.tableViajes.BanderaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanderaNull()
            Me(Me.tableViajes.BanderaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMuelleNull() As Boolean
            Return Me.IsNull(Me.tableViajes.MuelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMuelleNull()
            Me(Me.tableViajes.MuelleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MUELLESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached MUELLES table for direct access to its sixteen columns.
        ''' </summary>
        Private tableMUELLES As MUELLESDataTable
        
        ''' <summary>
        ''' Built only through MUELLESDataTable.NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMUELLES = CType(Me.Table,MUELLESDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the MUELLE value. The Caption change on this column does not affect the
        ''' exception text, which names the column "MUELLE".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUELLE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.MUELLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read of NOMBRE; DBNull becomes StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.NOMBREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LONGITUD is stored as text; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.LONGITUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LONGITUD' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.LONGITUDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PROFUNDIDAD is stored as text; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROFUNDIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.PROFUNDIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROFUNDIDAD' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.PROFUNDIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AREA' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.AREAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EXCENTOATRAQUE is plain text with no Boolean conversion; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXCENTOATRAQUE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOCABOTAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOCABOTAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXCENTOCABOTAJE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOCABOTAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXCENTOPUERTO' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTODESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTODESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXCENTODESC' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTODESCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OBS read; test IsOBSNull first when the value may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLEREF() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.MUELLEREFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUELLEREF' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.MUELLEREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.TIPOMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPOMUELLE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.TIPOMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.COORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COORD' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.COORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICEMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.INDICEMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDICEMUELLE' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.INDICEMUELLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CBAJA read, the last of the sixteen columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBAJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.CBAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBAJA' in table 'MUELLES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.CBAJAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null methods of this row test DBNull through the cached columns; a fresh row
        ''' returns True for all sixteen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.MUELLEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in MUELLE; its getter then throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableMUELLES.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableMUELLES.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLONGITUDNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.LONGITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLONGITUDNull()
            Me(Me.tableMUELLES.LONGITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROFUNDIDADNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.PROFUNDIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROFUNDIDADNull()
            Me(Me.tableMUELLES.PROFUNDIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAREANull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAREANull()
            Me(Me.tableMUELLES.AREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXCENTOATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.EXCENTOATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXCENTOATRAQUENull()
            Me(Me.tableMUELLES.EXCENTOATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXCENTOCABOTAJENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.EXCENTOCABOTAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXCENTOCABOTAJENull()
            Me(Me.tableMUELLES.EXCENTOCABOTAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXCENTOPUERTONull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.EXCENTOPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXCENTOPUERTONull()
            Me(Me.tableMUELLES.EXCENTOPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXCENTODESCNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.EXCENTODESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXCENTODESCNull()
            Me(Me.tableMUELLES.EXCENTODESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableMUELLES.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLEREFNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.MUELLEREFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLEREFNull()
            Me(Me.tableMUELLES.MUELLEREFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableMUELLES.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.TIPOMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMUELLENull()
            Me(Me.tableMUELLES.TIPOMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOORDNull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.COORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOORDNull()
            Me(Me.tableMUELLES.COORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINDICEMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.INDICEMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINDICEMUELLENull()
            Me(Me.tableMUELLES.INDICEMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBAJANull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.CBAJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBAJANull()
            Me(Me.tableMUELLES.CBAJAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesCortoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached ViajesCorto table for access to its four columns.
        ''' </summary>
        Private tableViajesCorto As ViajesCortoDataTable
        
        ''' <summary>
        ''' Created only by ViajesCortoDataTable.NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViajesCorto = CType(Me.Table,ViajesCortoDataTable)
        End Sub
        
        ''' <summary>
        ''' Vid read for the ViajesCorto table; the exception message names that table, not Viajes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajesCorto.VidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vid' in table 'ViajesCorto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajesCorto.VidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajesCorto.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Buque' in table 'ViajesCorto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajesCorto.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eta() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajesCorto.EtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eta' in table 'ViajesCorto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajesCorto.EtaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' niddocumento read; a DBNull value raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property niddocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableViajesCorto.niddocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'niddocumento' in table 'ViajesCorto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViajesCorto.niddocumentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True while Vid is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVidNull() As Boolean
            Return Me.IsNull(Me.tableViajesCorto.VidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVidNull()
            Me(Me.tableViajesCorto.VidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableViajesCorto.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableViajesCorto.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtaNull() As Boolean
            Return Me.IsNull(Me.tableViajesCorto.EtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtaNull()
            Me(Me.tableViajesCorto.EtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsniddocumentoNull() As Boolean
            Return Me.IsNull(Me.tableViajesCorto.niddocumentoColumn)
        End Function
        
        ''' <summary>
        ''' Clears niddocumento to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetniddocumentoNull()
            Me(Me.tableViajesCorto.niddocumentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PUERTOSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached PUERTOS table for access to its four columns.
        ''' </summary>
        Private tablePUERTOS As PUERTOSDataTable
        
        ''' <summary>
        ''' Created only by PUERTOSDataTable.NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePUERTOS = CType(Me.Table,PUERTOSDataTable)
        End Sub
        
        ''' <summary>
        ''' PUERTO read; DBNull becomes StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUERTOS.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUERTO' in table 'PUERTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUERTOS.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUERTOS.NOM_PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOM_PUERTO' in table 'PUERTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUERTOS.NOM_PUERTOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PAIS of this port row as text; nothing here checks it against PAISES.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUERTOS.PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIS' in table 'PUERTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUERTOS.PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTOM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUERTOS.PUERTOM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUERTOM3' in table 'PUERTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUERTOS.PUERTOM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True while PUERTO is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tablePUERTOS.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tablePUERTOS.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_PUERTONull() As Boolean
            Return Me.IsNull(Me.tablePUERTOS.NOM_PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_PUERTONull()
            Me(Me.tablePUERTOS.NOM_PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISNull() As Boolean
            Return Me.IsNull(Me.tablePUERTOS.PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISNull()
            Me(Me.tablePUERTOS.PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTOM3Null() As Boolean
            Return Me.IsNull(Me.tablePUERTOS.PUERTOM3Column)
        End Function
        
        ''' <summary>
        ''' Clears PUERTOM3 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTOM3Null()
            Me(Me.tablePUERTOS.PUERTOM3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAISESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As PAISESRow
        
        ''' <summary>
        ''' Holds the DataRowAction the base reported: for example Add for rows attached through
        ''' AddPAISESRow, Change for edits and Delete for deletions.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAISESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAISESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed Viajes row carried by the event.
        ''' </summary>
        Private eventRow As ViajesRow
        
        ''' <summary>
        ''' Action copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ViajesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ViajesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MUELLESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed MUELLES row carried by the event.
        ''' </summary>
        Private eventRow As MUELLESRow
        
        ''' <summary>
        ''' Action reported by the base for this change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MUELLESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MUELLESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViajesCortoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed ViajesCorto row carried by the event.
        ''' </summary>
        Private eventRow As ViajesCortoRow
        
        ''' <summary>
        ''' Action reported by the base for this change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ViajesCortoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ViajesCortoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PUERTOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed PUERTOS row carried by the event.
        ''' </summary>
        Private eventRow As PUERTOSRow
        
        ''' <summary>
        ''' Action reported by the base; Delete for both the Deleting and the Deleted events.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PUERTOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PUERTOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
