Option Strict Off
Option Explicit On

Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SIPE_no_coincidente_con_DALTERIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Supplies XML serialization with a schema type for this table. The type is a sequence of
        ''' zero or more elements from the XSD namespace, followed by at least one diffgram element,
        ''' and it carries fixed namespace and tableTypeName attributes. The whole tempDataSet
        ''' schema is added to xs unless xs already holds a byte-identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway tempDataSet instance supplies both the namespace used for the fixed
            ' attribute and the full schema that is registered further down.
            Dim ds As tempDataSet = New tempDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Setting MaxOccurs to Decimal.MaxValue is how an XmlSchemaParticle expresses an
            ' unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset namespace ties this table type to the same
            ' namespace as the schema added to xs below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SIPE_no_coincidente_con_DALTERIADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the complete schema of the dataset, not only of this table, so every table's
            ' type refers to the same registered schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas for the same target
            ' namespace; otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1, and each existing schema is
                    ' then serialized into s2, so the two can be compared as raw bytes.
                    dsSchema.Write(s1)
                    ' Only the schemas registered under the matching target namespace are
                    ' examined; schemas in other namespaces never take part in the comparison.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write so that bytes left by a previous,
                        ' longer schema cannot linger and distort the length check or the byte
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out equality cheaply. For example, an existing
                        ' 4,000-byte schema against a 4,001-byte candidate skips the byte loop,
                        ' and the next schema is tried.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were left at their ends by Write, so both positions are
                            ' reset before they are read back.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in lockstep and stops at the first differing byte
                            ' or when s1 is exhausted. The loop body is empty because ReadByte
                            ' itself advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a full match, so the method returns
                            ' without adding anything and xs keeps its single copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing both streams in Finally releases them in every case: an early return
                    ' on a match, a fall-through to the add, or an exception thrown by a schema
                    ' Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none compared equal byte for
            ' byte. The dataset schema is then added, so schemas that differ can end up side by
            ' side under one target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DiferenciasEntreDalteriaSIPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set by InitClass for a fresh table, or re-read by name in InitVars
        ''' after cloning or deserialization. The typed column properties and the row accessors read
        ''' these fields directly.
        ''' </summary>
        Private columnIdPersona As Global.System.Data.DataColumn
        
        Private columnApellido As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnIngresosReportados As Global.System.Data.DataColumn
        
        Private columnIngresosReportadosSIS As Global.System.Data.DataColumn
        
        Private columnDiferencia As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table from scratch. The name is set first, then the columns are created
        ''' between BeginInit and EndInit so the schema is set up as a single initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiferenciasEntreDalteriaSIPE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and locale settings from an existing table without creating any columns.
        ''' Case sensitivity, locale and namespace are copied only when the source differs from its
        ''' own DataSet's value; prefix and minimum capacity are always copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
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
        ''' On the deserialization path, the base constructor restores the columns from info, and
        ''' InitVars then binds the typed fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields as they are; they stay Nothing until
        ''' InitClass or InitVars has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdPersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPersona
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
        Public ReadOnly Property IngresosReportadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresosReportados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresosReportadosSISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresosReportadosSIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiferencia
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that AcceptChanges has not yet
        ''' removed. Browsable(false) hides the property from designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row class. An index outside the range 0
        ''' to Count-1 raises the row collection's index exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiferenciasEntreDalteriaSIPERow
            Get
                Return CType(Me.Rows(index),DiferenciasEntreDalteriaSIPERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are typed counterparts of DataTable's row events. Each is raised from the matching
        ''' override below, after the base class has raised its general event.
        ''' </summary>
        Public Event DiferenciasEntreDalteriaSIPERowChanging As DiferenciasEntreDalteriaSIPERowChangeEventHandler
        
        Public Event DiferenciasEntreDalteriaSIPERowChanged As DiferenciasEntreDalteriaSIPERowChangeEventHandler
        
        Public Event DiferenciasEntreDalteriaSIPERowDeleting As DiferenciasEntreDalteriaSIPERowChangeEventHandler
        
        Public Event DiferenciasEntreDalteriaSIPERowDeleted As DiferenciasEntreDalteriaSIPERowChangeEventHandler
        
        ''' <summary>
        ''' Adds a typed row that was already created, normally one from
        ''' NewDiferenciasEntreDalteriaSIPERow. Rows.Add rejects a row that belongs to another table
        ''' or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDiferenciasEntreDalteriaSIPERow(ByVal row As DiferenciasEntreDalteriaSIPERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in a single call, and returns it so the caller can
        ''' keep working with the attached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDiferenciasEntreDalteriaSIPERow(ByVal IdPersona As String, ByVal Apellido As String, ByVal Nombre As String, ByVal IngresosReportados As Decimal, ByVal IngresosReportadosSIS As Double, ByVal Diferencia As Decimal) As DiferenciasEntreDalteriaSIPERow
            Dim rowDiferenciasEntreDalteriaSIPERow As DiferenciasEntreDalteriaSIPERow = CType(Me.NewRow,DiferenciasEntreDalteriaSIPERow)
            ' The value order must match the column order created in InitClass: three strings,
            ' then IngresosReportados, IngresosReportadosSIS and Diferencia. Swapping two amounts
            ' would store each one in the other's column.
            Dim columnValuesArray() As Object = New Object() {IdPersona, Apellido, Nombre, IngresosReportados, IngresosReportadosSIS, Diferencia}
            ' The whole row is filled through ItemArray while it is still detached, then attached
            ' with one Rows.Add, which raises the changing and changed events once for the
            ' addition.
            rowDiferenciasEntreDalteriaSIPERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiferenciasEntreDalteriaSIPERow)
            Return rowDiferenciasEntreDalteriaSIPERow
        End Function
        
        ''' <summary>
        ''' Enumerates the DataRow objects in Rows, so a For Each over the table yields items that
        ''' can be cast to DiferenciasEntreDalteriaSIPERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the table structure but not its rows. InitVars then re-reads the
        ''' column fields by name from the clone's own Columns collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiferenciasEntreDalteriaSIPEDataTable = CType(MyBase.Clone,DiferenciasEntreDalteriaSIPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and similar framework operations create an instance of this typed
        ''' class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiferenciasEntreDalteriaSIPEDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its name. A name missing from Columns leaves that field Nothing,
        ''' so these names must match the ones used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdPersona = MyBase.Columns("IdPersona")
            Me.columnApellido = MyBase.Columns("Apellido")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnIngresosReportados = MyBase.Columns("IngresosReportados")
            Me.columnIngresosReportadosSIS = MyBase.Columns("IngresosReportadosSIS")
            Me.columnDiferencia = MyBase.Columns("Diferencia")
        End Sub
        
        ''' <summary>
        ''' Defines the six columns in the order that AddDiferenciasEntreDalteriaSIPERow relies on:
        ''' three strings, then Decimal, Double and Decimal amount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdPersona = New Global.System.Data.DataColumn("IdPersona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPersona)
            Me.columnApellido = New Global.System.Data.DataColumn("Apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellido)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnIngresosReportados = New Global.System.Data.DataColumn("IngresosReportados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresosReportados)
            Me.columnIngresosReportadosSIS = New Global.System.Data.DataColumn("IngresosReportadosSIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresosReportadosSIS)
            Me.columnDiferencia = New Global.System.Data.DataColumn("Diferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferencia)
            ' Any assigned string longer than 255 characters is rejected. For example, a
            ' 300-character Apellido raises an ArgumentException when it is set.
            Me.columnIdPersona.MaxLength = 255
            Me.columnApellido.MaxLength = 255
            Me.columnNombre.MaxLength = 255
            ' Read-only marks the three amount columns as not editable through the row once it is
            ' in use. AddDiferenciasEntreDalteriaSIPERow supplies these values in the initial
            ' ItemArray.
            Me.columnIngresosReportados.ReadOnly = true
            Me.columnIngresosReportadosSIS.ReadOnly = true
            Me.columnDiferencia.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's schema. The row is not in Rows until it
        ''' is passed to AddDiferenciasEntreDalteriaSIPERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDiferenciasEntreDalteriaSIPERow() As DiferenciasEntreDalteriaSIPERow
            Return CType(Me.NewRow,DiferenciasEntreDalteriaSIPERow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this override, which is why the CType in
        ''' NewDiferenciasEntreDalteriaSIPERow and in the Add overload succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiferenciasEntreDalteriaSIPERow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it produces, so the framework can create row arrays
        ''' and rows of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiferenciasEntreDalteriaSIPERow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers of the general RowChanged event see the change
        ''' before typed subscribers do. e.Action distinguishes an addition from a change, a commit
        ''' and other actions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DiferenciasEntreDalteriaSIPERowChanged(Me, New DiferenciasEntreDalteriaSIPERowChangeEvent(CType(e.Row,DiferenciasEntreDalteriaSIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the proposed change is applied, so typed subscribers see the row while the
        ''' change is still in progress.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DiferenciasEntreDalteriaSIPERowChanging(Me, New DiferenciasEntreDalteriaSIPERowChangeEvent(CType(e.Row,DiferenciasEntreDalteriaSIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted, once the general RowDeleted event has been
        ''' raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DiferenciasEntreDalteriaSIPERowDeleted(Me, New DiferenciasEntreDalteriaSIPERowChangeEvent(CType(e.Row,DiferenciasEntreDalteriaSIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so subscribers can still read its current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DiferenciasEntreDalteriaSIPERowDeleting(Me, New DiferenciasEntreDalteriaSIPERowChangeEvent(CType(e.Row,DiferenciasEntreDalteriaSIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of only marking it
        ''' Deleted, so no pending deletion remains for AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDiferenciasEntreDalteriaSIPERow(ByVal row As DiferenciasEntreDalteriaSIPERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Uses the same schema logic as the other table's method and differs only in the
        ''' tableTypeName value. The XmlSchemaProvider attribute on this class points serializers to
        ''' this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As tempDataSet = New tempDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value identifies the table's type inside the schema that is handed to XML
            ' serialization.
            attribute2.FixedValue = "DiferenciasEntreDalteriaSIPEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DALTERIARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cast once, in the constructor, so each property reaches its column
        ''' through the typed accessors without repeating the cast.
        ''' </summary>
        Private tableDALTERIA As DALTERIADataTable
        
        ''' <summary>
        ''' Takes the builder supplied while a row is being created. The cast requires the row's
        ''' table to be a DALTERIADataTable; any other table type raises an InvalidCastException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDALTERIA = CType(Me.Table,DALTERIADataTable)
        End Sub
        
        ''' <summary>
        ''' The id getter has no DBNull guard, so a null value surfaces as a plain
        ''' InvalidCastException rather than as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableDALTERIA.idColumn),Integer)
            End Get
            Set
                Me(Me.tableDALTERIA.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casting DBNull to Integer throws InvalidCastException, which is rewrapped with the
        ''' column and table names. Callers must check the column for DBNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAdicion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.CodAdicionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAdicion' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the value through the untyped row indexer, so the column's own
                ' constraints decide whether the value is accepted.
                Me(Me.tableDALTERIA.CodAdicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Correlativo() As String
            Get
                Try 
                    ' String columns behave the same way: CType of DBNull to String fails, so a
                    ' null Correlativo raises StrongTypingException instead of returning Nothing.
                    Return CType(Me(Me.tableDALTERIA.CorrelativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Correlativo' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.CorrelativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecEmpleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.SecEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecEmpleado' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.SecEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.SSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSocial' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.SSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cedula() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.CedulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cedula' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.CedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apellido' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.ApellidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.SexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sexo' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.SexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodExcepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.CodExcepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodExcepcion' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.CodExcepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.DepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasEnfermedad() As Integer
            Get
                Try 
                    ' A DBNull day count is not read as 0; the getter throws, so an empty value
                    ' has to be tested for separately.
                    Return CType(Me(Me.tableDALTERIA.DiasEnfermedadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasEnfermedad' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.DiasEnfermedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salario() As Double
            Get
                Try 
                    ' Salario is read as a Double; a DBNull salary raises StrongTypingException
                    ' rather than returning 0.
                    Return CType(Me(Me.tableDALTERIA.SalarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salario' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.SalarioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
