' Holds five named tables in one DataSet subclass and exposes each through a typed property backed
' by a private field. The fields are only cached references into the base Tables collection, so
' every path that builds or rebuilds tables ends by calling InitVars to re-point them by table
' name. Those paths are the default constructor (InitClass), the serialization constructor (binary
' or XML schema), ReadXmlSerializable, Clone, and the SchemaChanged handler when a table or
' relation is removed. GetTypedDataSetSchema and GetSchemaSerializable supply this set's XML
' schema to XML serialization. The nested DALTERIADataTable works the same way one level down: it
' caches column references, adds and finds rows, and rebinds its columns in its own InitVars.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("tempDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "DALTERIA" in the base Tables collection. InitClass sets
    ''' it and InitVars refreshes it. It is Nothing when deserialized data had no table of that name
    ''' or the table was removed.
    ''' </summary>
    Private tableDALTERIA As DALTERIADataTable
    
    ''' <summary>
    ''' Cached reference to the table named "SIPE"; it follows the same refresh rules as
    ''' tableDALTERIA.
    ''' </summary>
    Private tableSIPE As SIPEDataTable
    
    ''' <summary>
    ''' The field name uses underscores, but the table's name key is "DALTERIA no coincidente con
    ''' SIPE" with spaces. InitVars and both deserializing paths look it up by the spaced form.
    ''' </summary>
    Private tableDALTERIA_no_coincidente_con_SIPE As DALTERIA_no_coincidente_con_SIPEDataTable
    
    ''' <summary>
    ''' The table's name key is the spaced form "SIPE no coincidente con DALTERIA"; lookups in
    ''' InitVars and deserialization must use that form.
    ''' </summary>
    Private tableSIPE_no_coincidente_con_DALTERIA As SIPE_no_coincidente_con_DALTERIADataTable
    
    ''' <summary>
    ''' Cached reference to the table named "DiferenciasEntreDalteriaSIPE", refreshed by InitVars
    ''' like the other table fields.
    ''' </summary>
    Private tableDiferenciasEntreDalteriaSIPE As DiferenciasEntreDalteriaSIPEDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property, because the value lives here and not
    ''' in the base. Clone copies it explicitly for that reason.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the five tables are added as one
        ' initialization. InitClass adds tables by fixed names, so it must run only on an empty
        ' Tables collection; a second add of the same name would throw.
        Me.BeginInit
        Me.InitClass
        ' One handler watches both the table and relation collections. SchemaChanged acts only on
        ' removals, re-running InitVars so the typed properties stop pointing at detached tables.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument leaves building the schema to this constructor rather than the base.
        MyBase.New(info, context, false)
        ' In the binary path each typed table has already been rebuilt through its own
        ' serialization constructor, which calls its InitVars. InitVars(false) therefore only
        ' re-points the DataSet's fields and skips the per-table column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early return means the binary path attaches its handlers here and skips the XML
            ' schema handling below.
            Return
        End If
        ' The XML path expects the schema text under the "XmlSchema" key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a throwaway plain DataSet, and each known
        ' table is rebuilt as its typed class. Otherwise the schema is read straight into this
        ' instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A name missing from the schema is skipped rather than treated as an error, so its
            ' typed property later returns Nothing.
            If (Not (ds.Tables("DALTERIA")) Is Nothing) Then
                ' The copy constructor takes only table-level settings such as name, locale and
                ' prefix, not columns. The Merge below has to bring the columns in.
                MyBase.Tables.Add(New DALTERIADataTable(ds.Tables("DALTERIA")))
            End If
            If (Not (ds.Tables("SIPE")) Is Nothing) Then
                MyBase.Tables.Add(New SIPEDataTable(ds.Tables("SIPE")))
            End If
            If (Not (ds.Tables("DALTERIA no coincidente con SIPE")) Is Nothing) Then
                MyBase.Tables.Add(New DALTERIA_no_coincidente_con_SIPEDataTable(ds.Tables("DALTERIA no coincidente con SIPE")))
            End If
            If (Not (ds.Tables("SIPE no coincidente con DALTERIA")) Is Nothing) Then
                MyBase.Tables.Add(New SIPE_no_coincidente_con_DALTERIADataTable(ds.Tables("SIPE no coincidente con DALTERIA")))
            End If
            If (Not (ds.Tables("DiferenciasEntreDalteriaSIPE")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciasEntreDalteriaSIPEDataTable(ds.Tables("DiferenciasEntreDalteriaSIPE")))
            End If
            ' Dataset-level settings are copied from the parsed schema before the Merge, so the
            ' merge runs under the incoming locale, case sensitivity and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add adds to the typed
            ' tables the columns and constraints they lack. It matches tables by name, so the
            ' typed tables added above receive the schema parsed into ds.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload passes True. Each typed table therefore rebinds its
            ' column fields to the columns the Merge just added.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only after the schema exists, in either branch.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DALTERIA() As DALTERIADataTable
        Get
            ' Returns the cached field without re-looking it up, so the result is only as current
            ' as the last InitVars call. It can be Nothing after a removal or a partial
            ' deserialization.
            Return Me.tableDALTERIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SIPE() As SIPEDataTable
        Get
            Return Me.tableSIPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DALTERIA_no_coincidente_con_SIPE() As DALTERIA_no_coincidente_con_SIPEDataTable
        Get
            Return Me.tableDALTERIA_no_coincidente_con_SIPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SIPE_no_coincidente_con_DALTERIA() As SIPE_no_coincidente_con_DALTERIADataTable
        Get
            Return Me.tableSIPE_no_coincidente_con_DALTERIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiferenciasEntreDalteriaSIPE() As DiferenciasEntreDalteriaSIPEDataTable
        Get
            Return Me.tableDiferenciasEntreDalteriaSIPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter and setter work only on the private field, which InitClass sets to
            ' IncludeSchema.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it returns
            ' the same base collection.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: it returns the base collection and only changes designer visibility.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new tempDataSet. Its fields would still be
        ' unset, so InitVars re-points them at the clone's own tables.
        Dim cln As tempDataSet = CType(MyBase.Clone,tempDataSet)
        cln.InitVars
        ' The mode lives in a field of this class, so the base Clone does not carry it over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out the Tables collection; the typed table
        ' properties carry the content instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps designers from writing out the Relations collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(reader As Global.System.Xml.XmlReader)
        ' With IncludeSchema, Reset discards the current tables first. The incoming schema and
        ' rows are then rebuilt through the same wrap-and-merge steps as the serialization
        ' constructor. Here the Merge copies rows as well as columns, because ds was filled by
        ' ReadXml.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("DALTERIA")) Is Nothing) Then
                MyBase.Tables.Add(New DALTERIADataTable(ds.Tables("DALTERIA")))
            End If
            If (Not (ds.Tables("SIPE")) Is Nothing) Then
                MyBase.Tables.Add(New SIPEDataTable(ds.Tables("SIPE")))
            End If
            If (Not (ds.Tables("DALTERIA no coincidente con SIPE")) Is Nothing) Then
                MyBase.Tables.Add(New DALTERIA_no_coincidente_con_SIPEDataTable(ds.Tables("DALTERIA no coincidente con SIPE")))
            End If
            If (Not (ds.Tables("SIPE no coincidente con DALTERIA")) Is Nothing) Then
                MyBase.Tables.Add(New SIPE_no_coincidente_con_DALTERIADataTable(ds.Tables("SIPE no coincidente con DALTERIA")))
            End If
            If (Not (ds.Tables("DiferenciasEntreDalteriaSIPE")) Is Nothing) Then
                MyBase.Tables.Add(New DiferenciasEntreDalteriaSIPEDataTable(ds.Tables("DiferenciasEntreDalteriaSIPE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the XML is read into the tables this instance already
            ' has. InitVars then refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        ' Passing Nothing as the encoding makes the writer use its default encoding for the schema
        ' text.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The write leaves the stream positioned at its end, so it is rewound before
        ' XmlSchema.Read. Without the rewind the reader would start at the end of the stream and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The default overload also rebinds each table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(initTable As Boolean)
        Me.tableDALTERIA = CType(MyBase.Tables("DALTERIA"),DALTERIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDALTERIA) Is Nothing) Then
                Me.tableDALTERIA.InitVars
            End If
        End If
        Me.tableSIPE = CType(MyBase.Tables("SIPE"),SIPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSIPE) Is Nothing) Then
                Me.tableSIPE.InitVars
            End If
        End If
        Me.tableDALTERIA_no_coincidente_con_SIPE = CType(MyBase.Tables("DALTERIA no coincidente con SIPE"),DALTERIA_no_coincidente_con_SIPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDALTERIA_no_coincidente_con_SIPE) Is Nothing) Then
                Me.tableDALTERIA_no_coincidente_con_SIPE.InitVars
            End If
        End If
        Me.tableSIPE_no_coincidente_con_DALTERIA = CType(MyBase.Tables("SIPE no coincidente con DALTERIA"),SIPE_no_coincidente_con_DALTERIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSIPE_no_coincidente_con_DALTERIA) Is Nothing) Then
                Me.tableSIPE_no_coincidente_con_DALTERIA.InitVars
            End If
        End If
        Me.tableDiferenciasEntreDalteriaSIPE = CType(MyBase.Tables("DiferenciasEntreDalteriaSIPE"),DiferenciasEntreDalteriaSIPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiferenciasEntreDalteriaSIPE) Is Nothing) Then
                Me.tableDiferenciasEntreDalteriaSIPE.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "tempDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/tempDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The order of the five adds fixes their index order in Tables. Each table is both stored
        ' in its field and added to the base collection, so field and collection start out in
        ' agreement.
        Me.tableDALTERIA = New DALTERIADataTable
        MyBase.Tables.Add(Me.tableDALTERIA)
        Me.tableSIPE = New SIPEDataTable
        MyBase.Tables.Add(Me.tableSIPE)
        Me.tableDALTERIA_no_coincidente_con_SIPE = New DALTERIA_no_coincidente_con_SIPEDataTable
        MyBase.Tables.Add(Me.tableDALTERIA_no_coincidente_con_SIPE)
        Me.tableSIPE_no_coincidente_con_DALTERIA = New SIPE_no_coincidente_con_DALTERIADataTable
        MyBase.Tables.Add(Me.tableSIPE_no_coincidente_con_DALTERIA)
        Me.tableDiferenciasEntreDalteriaSIPE = New DiferenciasEntreDalteriaSIPEDataTable
        MyBase.Tables.Add(Me.tableDiferenciasEntreDalteriaSIPE)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDALTERIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSIPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDALTERIA_no_coincidente_con_SIPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSIPE_no_coincidente_con_DALTERIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDiferenciasEntreDalteriaSIPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(sender As Object, e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain its namespace and its serialized schema.
        Dim ds As tempDataSet = New tempDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the namespace is not yet in the set, the comparison is skipped and the schema is
        ' added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this set's schema bytes once; each candidate is written into s2 for
                ' comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate, so bytes from an earlier,
                    ' longer schema cannot remain after a shorter one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first filter, and only same-length schemas are
                    ' compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test, and the loop stops at the first
                        ' mismatch or at the end of s1. With two 100-byte schemas that differ at
                        ' byte 40, the mismatching read leaves s1.Position at 41, not 100, so that
                        ' candidate is rejected.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The existing schema is
                        ' then reused and dsSchema is not added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed on every exit, including the early Return from inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no candidate matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DALTERIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name is the key InitVars and the deserializing code use to find the table, so
            ' it must stay "DALTERIA".
            Me.TableName = "DALTERIA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the source table overrides
            ' its DataSet's value. Otherwise they are left unset, so the new table takes the value
            ' of the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base rebuilds columns and rows from the serialized data, so InitVars only binds
            ' the column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodAdicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAdicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CorrelativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrelativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSocial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CedulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCedula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodExcepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodExcepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasEnfermedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasEnfermedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpuestoRentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuestoRenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiacapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiacap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NuevaCedulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNuevaCedula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodPasaporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPasaporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CedulaTransformadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCedulaTransformada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(index As Integer) As DALTERIARow
            Get
                ' The cast assumes every row in this table is a DALTERIARow and throws
                ' InvalidCastException otherwise.
                Return CType(Me.Rows(index),DALTERIARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDALTERIARow(row As DALTERIARow)
            ' The row must not already belong to a table; Rows.Add throws for a row owned by
            ' another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDALTERIARow( _
                    CodAdicion As Integer,  _
                    Correlativo As String,  _
                    SecEmpleado As String,  _
                    SSocial As String,  _
                    Cedula As String,  _
                    Apellido As String,  _
                    Nombre As String,  _
                    Sexo As String,  _
                    CodExcepcion As String,  _
                    Departamento As String,  _
                    DiasEnfermedad As Integer,  _
                    Salario As Double,  _
                    ImpuestoRenta As Double,  _
                    ClaveIR As String,  _
                    Observaciones As String,  _
                    _Error As String,  _
                    Siacap As String,  _
                    NuevaCedula As String,  _
                    CodPasaporte As String,  _
                    CedulaTransformada As String) As DALTERIARow
            ' The new row is created by this table, so it has the table's columns and defaults
            ' before the values are applied.
            Dim rowDALTERIARow As DALTERIARow = CType(Me.NewRow,DALTERIARow)
            ' Array positions map to columns by index, so this order must match the column order
            ' id, CodAdicion, Correlativo and so on through CedulaTransformada: one leading entry
            ' plus the 20 parameters, 21 entries for 21 columns. The leading Nothing leaves the id
            ' column at the value the new row already holds.
            Dim columnValuesArray() As Object = New Object() {Nothing, CodAdicion, Correlativo, SecEmpleado, SSocial, Cedula, Apellido, Nombre, Sexo, CodExcepcion, Departamento, DiasEnfermedad, Salario, ImpuestoRenta, ClaveIR, Observaciones, _Error, Siacap, NuevaCedula, CodPasaporte, CedulaTransformada}
            rowDALTERIARow.ItemArray = columnValuesArray
            ' Adding can throw if a value breaks a constraint of the table. The row is returned so
            ' the caller can read the values the table filled in, such as id.
            Me.Rows.Add(rowDALTERIARow)
            Return rowDALTERIARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(id As Integer) As DALTERIARow
            ' Find searches by primary key, so the table must have one, otherwise it throws. It
            ' returns Nothing when no row has that id.
            Return CType(Me.Rows.Find(New Object() {id}),DALTERIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields its rows as Object.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Same pattern as the DataSet's Clone: the base copies the columns, and InitVars binds
            ' the clone's column fields to the clone's own columns.
            Dim cln As DALTERIADataTable = CType(MyBase.Clone,DALTERIADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and copy operations create a DALTERIADataTable rather than a
            ' plain DataTable; the cast in Clone depends on it.
            Return New DALTERIADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. A name missing from Columns leaves its field
            ' Nothing, and the matching Column property then returns Nothing.
            Me.columnid = MyBase.Columns("id")
            Me.columnCodAdicion = MyBase.Columns("CodAdicion")
            Me.columnCorrelativo = MyBase.Columns("Correlativo")
            Me.columnSecEmpleado = MyBase.Columns("SecEmpleado")
            Me.columnSSocial = MyBase.Columns("SSocial")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnApellido = MyBase.Columns("Apellido")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnSexo = MyBase.Columns("Sexo")
            Me.columnCodExcepcion = MyBase.Columns("CodExcepcion")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDiasEnfermedad = MyBase.Columns("DiasEnfermedad")
            Me.columnSalario = MyBase.Columns("Salario")
            Me.columnImpuestoRenta = MyBase.Columns("ImpuestoRenta")
            Me.columnClaveIR = MyBase.Columns("ClaveIR")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            ' The column is named Error, while the matching parameter of AddDALTERIARow is _Error.
            Me.columnError = MyBase.Columns("Error")
            Me.columnSiacap = MyBase.Columns("Siacap")
            Me.columnNuevaCedula = MyBase.Columns("NuevaCedula")
            Me.columnCodPasaporte = MyBase.Columns("CodPasaporte")
            Me.columnCedulaTransformada = MyBase.Columns("CedulaTransformada")
        End Sub
        
    End Class
    
End Class
