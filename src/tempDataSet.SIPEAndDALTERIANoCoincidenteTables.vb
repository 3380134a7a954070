Option Strict Off
Option Explicit On

Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SIPEDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Calls the base first, so handlers of the plain DataTable.RowChanged event run before
        ''' those of the typed SIPERowChanged event. CType converts e.Row to SIPERow, and a row of
        ''' any other type raises an InvalidCastException before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SIPERowChanged(Me, New SIPERowChangeEvent(CType(e.Row,SIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs while a change is still pending, before it is committed. As with the other
        ''' overrides, the base notification comes first and the typed SIPERowChanging event follows
        ''' with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SIPERowChanging(Me, New SIPERowChangeEvent(CType(e.Row,SIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base notification first, then SIPERowDeleted with the typed row. By this point the row
        ''' is already in the Deleted state, so reading its current values from a handler fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SIPERowDeleted(Me, New SIPERowChangeEvent(CType(e.Row,SIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read. The
        ''' base RowDeleting handlers run before the typed SIPERowDeleting handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SIPERowDeleting(Me, New SIPERowChangeEvent(CType(e.Row,SIPERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out of the table at once, which is the same as
        ''' Delete followed by AcceptChanges. No Deleted row is left behind for a later update to
        ''' send to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSIPERow(ByVal row As SIPERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table: a sequence of two wildcard
        ''' elements plus two fixed attributes. It also makes sure the schema of the whole
        ''' tempDataSet is present in xs exactly once. If an identical schema is already registered,
        ''' the type is returned without touching xs; otherwise dsSchema is added first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway tempDataSet, used only for its Namespace and its serializable schema.
            Dim ds As tempDataSet = New tempDataSet()
            ' The first wildcard accepts elements from the XML Schema namespace. It allows zero to
            ' unbounded occurrences, since MaxOccurs of Decimal.MaxValue is how XmlSchemaParticle
            ' expresses unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching elements only when a schema for them is known and
            ' skips them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes elements from the diffgram namespace. With MinOccurs 1 and
            ' the default MaxOccurs of 1, exactly one such element is expected after any schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the dataset namespace, and tableTypeName is
            ' fixed to SIPEDataTable. A reader of the schema can map the element back to this
            ' table class by these two values.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SIPEDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the content model only after both wildcards are in it. The
            ' attributes were attached separately to the type itself.
            type.Particle = sequence
            ' This is the schema that gets compared with, or added to, xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the target namespace is already present, the existing schemas are compared byte
            ' for byte with dsSchema. Adding a second identical schema is avoided this way.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized dsSchema and s2 each candidate in turn. The Finally
                ' block closes both on every exit path, including the early Return inside the
                ' loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once, outside the loop, and then reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write, so bytes from a longer earlier
                        ' candidate cannot remain after the new one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte loop entirely. For example, a 1200-byte
                        ' dsSchema is never compared byte by byte with a 1180-byte candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and sit at their ends, so they are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams. The loop stops when s1
                            ' reaches its end or when a pair of bytes differs, and the read that
                            ' finds a difference still advances both positions. With two equal
                            ' 3-byte streams it runs three times and leaves s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the walk reached the end of s1, the candidate counts as a
                            ' match. The type is returned without adding dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Nothing checks run even though both streams are always created before
                    ' the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs had no schema for the namespace, or when no candidate
            ' matched. The dataset schema is registered here before the type is returned.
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
    Partial Public Class DALTERIA_no_coincidente_con_SIPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Holds the table's DataColumn objects for typed access. InitClass creates and fills them
        ''' when the table is built from scratch, and InitVars looks them up by name after
        ''' deserialization or Clone. Until one of those runs, each field and its Column property is
        ''' Nothing.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnCodAdicion As Global.System.Data.DataColumn
        
        Private columnCorrelativo As Global.System.Data.DataColumn
        
        Private columnSecEmpleado As Global.System.Data.DataColumn
        
        Private columnSSocial As Global.System.Data.DataColumn
        
        Private columnCedula As Global.System.Data.DataColumn
        
        Private columnApellido As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnCodExcepcion As Global.System.Data.DataColumn
        
        Private columnDepartamento As Global.System.Data.DataColumn
        
        Private columnDiasEnfermedad As Global.System.Data.DataColumn
        
        Private columnSalario As Global.System.Data.DataColumn
        
        Private columnImpuestoRenta As Global.System.Data.DataColumn
        
        Private columnClaveIR As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnError As Global.System.Data.DataColumn
        
        Private columnSiacap As Global.System.Data.DataColumn
        
        Private columnNuevaCedula As Global.System.Data.DataColumn
        
        Private columnCodPasaporte As Global.System.Data.DataColumn
        
        Private columnCedulaTransformada As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DALTERIA no coincidente con SIPE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the cached field, so the result is Nothing whenever neither
        ''' InitClass nor InitVars has bound it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Rows.Count includes rows in the Deleted state until AcceptChanges removes them.
        ''' Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 makes the row collection
        ''' throw. The cast succeeds because NewRowFromBuilder makes every row in this table a
        ''' DALTERIA_no_coincidente_con_SIPERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DALTERIA_no_coincidente_con_SIPERow
            Get
                Return CType(Me.Rows(index),DALTERIA_no_coincidente_con_SIPERow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides at the end of the class,
        ''' each after the matching base notification.
        ''' </summary>
        Public Event DALTERIA_no_coincidente_con_SIPERowChanging As DALTERIA_no_coincidente_con_SIPERowChangeEventHandler
        
        Public Event DALTERIA_no_coincidente_con_SIPERowChanged As DALTERIA_no_coincidente_con_SIPERowChangeEventHandler
        
        Public Event DALTERIA_no_coincidente_con_SIPERowDeleting As DALTERIA_no_coincidente_con_SIPERowChangeEventHandler
        
        Public Event DALTERIA_no_coincidente_con_SIPERowDeleted As DALTERIA_no_coincidente_con_SIPERowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewDALTERIA_no_coincidente_con_SIPERow. DataRowCollection.Add
        ''' rejects a row that already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDALTERIA_no_coincidente_con_SIPERow(ByVal row As DALTERIA_no_coincidente_con_SIPERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDALTERIA_no_coincidente_con_SIPERow( _
                    ByVal CodAdicion As Integer,  _
                    ByVal Correlativo As String,  _
                    ByVal SecEmpleado As String,  _
                    ByVal SSocial As String,  _
                    ByVal Cedula As String,  _
                    ByVal Apellido As String,  _
                    ByVal Nombre As String,  _
                    ByVal Sexo As String,  _
                    ByVal CodExcepcion As String,  _
                    ByVal Departamento As String,  _
                    ByVal DiasEnfermedad As Integer,  _
                    ByVal Salario As Double,  _
                    ByVal ImpuestoRenta As Double,  _
                    ByVal ClaveIR As String,  _
                    ByVal Observaciones As String,  _
                    ByVal _Error As String,  _
                    ByVal Siacap As String,  _
                    ByVal NuevaCedula As String,  _
                    ByVal CodPasaporte As String,  _
                    ByVal CedulaTransformada As String) As DALTERIA_no_coincidente_con_SIPERow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row holds.
            Dim rowDALTERIA_no_coincidente_con_SIPERow As DALTERIA_no_coincidente_con_SIPERow = CType(Me.NewRow,DALTERIA_no_coincidente_con_SIPERow)
            ' The value order must match the column order in InitClass, with 21 entries from id to
            ' CedulaTransformada. Nothing in the id slot leaves the value to AutoIncrement. With
            ' the default seed of 0 and step of 1, the first three rows added to an empty table
            ' get ids 0, 1 and 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, CodAdicion, Correlativo, SecEmpleado, SSocial, Cedula, Apellido, Nombre, Sexo, CodExcepcion, Departamento, DiasEnfermedad, Salario, ImpuestoRenta, ClaveIR, Observaciones, _Error, Siacap, NuevaCedula, CodPasaporte, CedulaTransformada}
            ' Assigning ItemArray enforces column types and MaxLength. A Sexo argument of two
            ' characters, for example, raises an exception before the row is added.
            rowDALTERIA_no_coincidente_con_SIPERow.ItemArray = columnValuesArray
            ' Adding the row fires the Changing and Changed overrides. The Changed override raises
            ' the typed Changed event with action Add.
            Me.Rows.Add(rowDALTERIA_no_coincidente_con_SIPERow)
            Return rowDALTERIA_no_coincidente_con_SIPERow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass creates from the id constraint. It
        ''' returns Nothing when no row has that id, so the CType result must be checked for
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As DALTERIA_no_coincidente_con_SIPERow
            Return CType(Me.Rows.Find(New Object() {id}),DALTERIA_no_coincidente_con_SIPERow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each yields every row including Deleted ones. The items come
        ''' back typed as Object, not as the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without any rows and builds the copy through
            ' CreateInstance. InitVars then points the copy's fields at its own columns, looked up
            ' by name.
            Dim cln As DALTERIA_no_coincidente_con_SIPEDataTable = CType(MyBase.Clone,DALTERIA_no_coincidente_con_SIPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base DataTable operations such as Clone and Copy produce an instance of this
            ' typed class instead of a plain DataTable.
            Return New DALTERIA_no_coincidente_con_SIPEDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field to the existing column of the same name. The names must match InitClass
        ''' exactly, because a name that is not found leaves the field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnError = MyBase.Columns("Error")
            Me.columnSiacap = MyBase.Columns("Siacap")
            Me.columnNuevaCedula = MyBase.Columns("NuevaCedula")
            Me.columnCodPasaporte = MyBase.Columns("CodPasaporte")
            Me.columnCedulaTransformada = MyBase.Columns("CedulaTransformada")
        End Sub
        
        ''' <summary>
        ''' Creates all 21 columns in a fixed order, which is the order
        ''' AddDALTERIA_no_coincidente_con_SIPERow relies on for ItemArray. The id, CodAdicion and
        ''' DiasEnfermedad columns hold Integer, Salario and ImpuestoRenta hold Double, and every
        ''' other column holds String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnCodAdicion = New Global.System.Data.DataColumn("CodAdicion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAdicion)
            Me.columnCorrelativo = New Global.System.Data.DataColumn("Correlativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrelativo)
            Me.columnSecEmpleado = New Global.System.Data.DataColumn("SecEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecEmpleado)
            Me.columnSSocial = New Global.System.Data.DataColumn("SSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSocial)
            Me.columnCedula = New Global.System.Data.DataColumn("Cedula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedula)
            Me.columnApellido = New Global.System.Data.DataColumn("Apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellido)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnSexo = New Global.System.Data.DataColumn("Sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexo)
            Me.columnCodExcepcion = New Global.System.Data.DataColumn("CodExcepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodExcepcion)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDiasEnfermedad = New Global.System.Data.DataColumn("DiasEnfermedad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasEnfermedad)
            Me.columnSalario = New Global.System.Data.DataColumn("Salario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalario)
            Me.columnImpuestoRenta = New Global.System.Data.DataColumn("ImpuestoRenta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuestoRenta)
            Me.columnClaveIR = New Global.System.Data.DataColumn("ClaveIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveIR)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnError = New Global.System.Data.DataColumn("Error", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the property and field names tied to the Error
            ' column in this class, ErrorColumn and columnError.
            Me.columnError.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ErrorColumn")
            Me.columnError.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnError")
            Me.columnError.ExtendedProperties.Add("Generator_UserColumnName", "Error")
            MyBase.Columns.Add(Me.columnError)
            Me.columnSiacap = New Global.System.Data.DataColumn("Siacap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiacap)
            Me.columnNuevaCedula = New Global.System.Data.DataColumn("NuevaCedula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevaCedula)
            Me.columnCodPasaporte = New Global.System.Data.DataColumn("CodPasaporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPasaporte)
            Me.columnCedulaTransformada = New Global.System.Data.DataColumn("CedulaTransformada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedulaTransformada)
            ' The final argument true makes this unique constraint on id the table's primary key,
            ' which is what FindByid searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Together with the primary key, these settings make id required, unique and assigned
            ' automatically, so callers normally leave it unset.
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' MaxLength limits apply only to String columns and are enforced whenever a value is
            ' set. For example, a Cedula of 16 characters is rejected, as is a Sexo or
            ' Observaciones value longer than one character.
            Me.columnCorrelativo.MaxLength = 5
            Me.columnSecEmpleado.MaxLength = 5
            Me.columnSSocial.MaxLength = 7
            Me.columnCedula.MaxLength = 15
            Me.columnApellido.MaxLength = 14
            Me.columnNombre.MaxLength = 14
            Me.columnSexo.MaxLength = 1
            Me.columnCodExcepcion.MaxLength = 2
            Me.columnDepartamento.MaxLength = 2
            Me.columnClaveIR.MaxLength = 2
            Me.columnObservaciones.MaxLength = 1
            Me.columnError.MaxLength = 1
            Me.columnSiacap.MaxLength = 3
            Me.columnNuevaCedula.MaxLength = 15
            Me.columnCodPasaporte.MaxLength = 1
            Me.columnCedulaTransformada.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDALTERIA_no_coincidente_con_SIPERow() As DALTERIA_no_coincidente_con_SIPERow
            Return CType(Me.NewRow,DALTERIA_no_coincidente_con_SIPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DALTERIA_no_coincidente_con_SIPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DALTERIA_no_coincidente_con_SIPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DALTERIA_no_coincidente_con_SIPERowChanged(Me, New DALTERIA_no_coincidente_con_SIPERowChangeEvent(CType(e.Row,DALTERIA_no_coincidente_con_SIPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DALTERIA_no_coincidente_con_SIPERowChanging(Me, New DALTERIA_no_coincidente_con_SIPERowChangeEvent(CType(e.Row,DALTERIA_no_coincidente_con_SIPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DALTERIA_no_coincidente_con_SIPERowDeleted(Me, New DALTERIA_no_coincidente_con_SIPERowChangeEvent(CType(e.Row,DALTERIA_no_coincidente_con_SIPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DALTERIA_no_coincidente_con_SIPERowDeleting(Me, New DALTERIA_no_coincidente_con_SIPERowChangeEvent(CType(e.Row,DALTERIA_no_coincidente_con_SIPERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDALTERIA_no_coincidente_con_SIPERow(ByVal row As DALTERIA_no_coincidente_con_SIPERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
