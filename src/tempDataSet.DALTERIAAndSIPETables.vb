Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DALTERIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Backing field for the "id" column. InitClass makes it an integer auto-increment key that
        ''' may not be null and is covered by a primary-key unique constraint.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "CodAdicion". InitClass sets no length or null rule on it.
        ''' </summary>
        Private columnCodAdicion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Correlativo", which InitClass limits to 5 characters.
        ''' </summary>
        Private columnCorrelativo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "SecEmpleado", limited to 5 characters by InitClass.
        ''' </summary>
        Private columnSecEmpleado As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "SSocial", limited to 7 characters.
        ''' </summary>
        Private columnSSocial As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Cedula", limited to 15 characters, the same as NuevaCedula and
        ''' CedulaTransformada.
        ''' </summary>
        Private columnCedula As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Apellido" with a 14-character limit. In SIPE the column of the same name
        ''' allows 255.
        ''' </summary>
        Private columnApellido As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Nombre" with a 14-character limit.
        ''' </summary>
        Private columnNombre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Single-character string column "Sexo".
        ''' </summary>
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnCodExcepcion As Global.System.Data.DataColumn
        
        Private columnDepartamento As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "DiasEnfermedad". InitClass sets no range check on it.
        ''' </summary>
        Private columnDiasEnfermedad As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column "Salario", typed Double here, while the money columns of SIPEDataTable are
        ''' Decimal.
        ''' </summary>
        Private columnSalario As Global.System.Data.DataColumn
        
        Private columnImpuestoRenta As Global.System.Data.DataColumn
        
        Private columnClaveIR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Single-character column "Observaciones", as are Error and CodPasaporte.
        ''' </summary>
        Private columnObservaciones As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column named "Error". InitClass also attaches extended properties that record the names
        ''' ErrorColumn and columnError for it.
        ''' </summary>
        Private columnError As Global.System.Data.DataColumn
        
        Private columnSiacap As Global.System.Data.DataColumn
        
        Private columnNuevaCedula As Global.System.Data.DataColumn
        
        Private columnCodPasaporte As Global.System.Data.DataColumn
        
        Private columnCedulaTransformada As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed row events. The OnRow* overrides below raise them after the base DataTable events,
        ''' and only when at least one handler is attached.
        ''' </summary>
        Public Event DALTERIARowChanging As DALTERIARowChangeEventHandler
        
        Public Event DALTERIARowChanged As DALTERIARowChangeEventHandler
        
        Public Event DALTERIARowDeleting As DALTERIARowChangeEventHandler
        
        Public Event DALTERIARowDeleted As DALTERIARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal, so it is the
            ' position every ItemArray for this table must follow: id is 0, CodAdicion is 1, and
            ' so on up to CedulaTransformada at 20.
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
            ' Salario and ImpuestoRenta are Double, so amounts are binary floating point and can
            ' show rounding, such as 0.1 + 0.2 not equaling 0.3 exactly.
            Me.columnSalario = New Global.System.Data.DataColumn("Salario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalario)
            Me.columnImpuestoRenta = New Global.System.Data.DataColumn("ImpuestoRenta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuestoRenta)
            Me.columnClaveIR = New Global.System.Data.DataColumn("ClaveIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveIR)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnError = New Global.System.Data.DataColumn("Error", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These three extended-property pairs are stored on the column and travel with its
            ' schema. They name the table property, the field and the user-facing column name for
            ' "Error".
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
            ' The final True argument makes this constraint the table's primary key, so Rows.Find
            ' works by id and a second row with an existing id throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' With the default seed 0 and step 1, the first row added without an explicit id gets
            ' 0, the next gets 1, and so on.
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' MaxLength is enforced when a value is assigned. Setting Correlativo to the
            ' 6-character "123456" throws ArgumentException, while "12345" is accepted. The
            ' integer and Double columns get no limit.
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
        Public Function NewDALTERIARow() As DALTERIARow
            ' NewRow goes through NewRowFromBuilder, so the cast to DALTERIARow always succeeds.
            ' The row is detached and does not appear in Rows until it is added.
            Return CType(Me.NewRow,DALTERIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this whenever it needs a new row object. Returning the typed row
            ' here is what lets the casts in NewDALTERIARow and the event overrides hold.
            Return New DALTERIARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives DataTable the typed row class so it can create arrays of the right element
            ' type, for example for Select results.
            Return GetType(DALTERIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so plain RowChanged subscribers run before the typed
            ' DALTERIARowChanged handlers.
            MyBase.OnRowChanged(e)
            ' Checking the hidden event field skips building a DALTERIARowChangeEvent when no one
            ' listens to the typed event.
            If (Not (Me.DALTERIARowChangedEvent) Is Nothing) Then
                ' Wraps the same row and action, such as Add or Change, that the base event
                ' reported, with the row cast to DALTERIARow.
                RaiseEvent DALTERIARowChanged(Me, New DALTERIARowChangeEvent(CType(e.Row,DALTERIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed. An exception thrown by any Changing handler
            ' aborts the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.DALTERIARowChangingEvent) Is Nothing) Then
                RaiseEvent DALTERIARowChanging(Me, New DALTERIARowChangeEvent(CType(e.Row,DALTERIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted. At that point the row's current values
            ' can no longer be read without DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.DALTERIARowDeletedEvent) Is Nothing) Then
                RaiseEvent DALTERIARowDeleted(Me, New DALTERIARowChangeEvent(CType(e.Row,DALTERIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row still holds its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.DALTERIARowDeletingEvent) Is Nothing) Then
                RaiseEvent DALTERIARowDeleting(Me, New DALTERIARowChangeEvent(CType(e.Row,DALTERIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDALTERIARow(ByVal row As DALTERIARow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted. A later data adapter update therefore sees no deletion for it, and a row
            ' not in this table raises an exception.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. The type is a
        ''' sequence that allows any XSD content, followed by a required diffgram element. It also
        ''' makes sure the owning dataset's schema is present in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the serializable schema that
            ' the type refers to.
            Dim ds As tempDataSet = New tempDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded maxOccurs is written, so zero or more XSD
            ' schema elements may appear before the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' One diffgram element is required. MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes let a reader check that the XML belongs to this dataset's namespace
            ' and this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DALTERIADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the full dataset schema, whose target namespace is the one checked against xs
            ' below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains only tests the namespace, and several schemas can share one namespace, so
            ' each candidate is compared byte by byte before deciding to add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, outside the loop. Each candidate is then
                    ' written into s2 and compared against s1.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so the previous candidate's bytes do not linger. Without this,
                        ' the lengths would never match after the first iteration.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. Only schemas of identical
                        ' serialized size are scanned byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first differing byte
                            ' or at the end of s1. The position test comes first, so ReadByte is
                            ' never called past the end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' in xs and adding it again would duplicate it. For example, if both
                            ' streams are 1200 bytes but differ at byte 37, the position stays at
                            ' 37 and the search moves to the next candidate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are closed on every
                    ' path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte. The
            ' dataset schema is added and the same type is returned.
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
    Partial Public Class SIPEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set in two ways: InitClass creates them for a fresh table, and
        ''' InitVars looks them up by name after deserialization or cloning.
        ''' </summary>
        Private columnIdPersona As Global.System.Data.DataColumn
        
        Private columnApellido As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnImpuestoRenta As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Vacaciones and the columns that follow through Gratificaciones are all Decimal money
        ''' columns. InitClass puts no length or null rule on any of them.
        ''' </summary>
        Private columnVacaciones As Global.System.Data.DataColumn
        
        Private columnComisiones As Global.System.Data.DataColumn
        
        Private columnBonificaciones As Global.System.Data.DataColumn
        
        Private columnGastoRepresentacion As Global.System.Data.DataColumn
        
        Private columnSalarioEspecie As Global.System.Data.DataColumn
        
        Private columnSueldo As Global.System.Data.DataColumn
        
        Private columnHorasExtras As Global.System.Data.DataColumn
        
        Private columnImpRentaGastoRepresentacion As Global.System.Data.DataColumn
        
        Private columnDecimoGastoRepresentacion As Global.System.Data.DataColumn
        
        Private columnPrimasProduccion As Global.System.Data.DataColumn
        
        Private columnCombustible As Global.System.Data.DataColumn
        
        Private columnDieta As Global.System.Data.DataColumn
        
        Private columnDividendo As Global.System.Data.DataColumn
        
        Private columnPartiBenefiUtilidades As Global.System.Data.DataColumn
        
        Private columnDecimo As Global.System.Data.DataColumn
        
        Private columnPreaviso As Global.System.Data.DataColumn
        
        Private columnIndemnizacion As Global.System.Data.DataColumn
        
        Private columnViaticos As Global.System.Data.DataColumn
        
        Private columnGratificaciones As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a table named "SIPE" with all 23 columns. BeginInit and EndInit bracket
        ''' InitClass, so columns and settings are applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SIPE"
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
            ' Locales are compared by culture name, so two CultureInfo objects for the same
            ' culture count as equal.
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The typed column properties return the cached fields, for use in expressions, Select
        ''' filters or column lookups. A field is Nothing if InitVars ran on a table lacking that
        ''' column name.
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
        Public ReadOnly Property ImpuestoRentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuestoRenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VacacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComisionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BonificacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonificaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GastoRepresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastoRepresentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalarioEspecieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalarioEspecie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSueldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorasExtrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasExtras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpRentaGastoRepresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRentaGastoRepresentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecimoGastoRepresentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimoGastoRepresentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrimasProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimasProduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CombustibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombustible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DietaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDieta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DividendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartiBenefiUtilidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartiBenefiUtilidades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreaviso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndemnizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndemnizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ViaticosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViaticos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GratificacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGratificaciones
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
        ''' Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' index must be between 0 and Count - 1, or Rows throws IndexOutOfRangeException. The cast
        ''' holds because rows are created by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SIPERow
            Get
                Return CType(Me.Rows(index),SIPERow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed change and delete events whose handlers receive SIPERowChangeEventHandler
        ''' arguments.
        ''' </summary>
        Public Event SIPERowChanging As SIPERowChangeEventHandler
        
        Public Event SIPERowChanged As SIPERowChangeEventHandler
        
        Public Event SIPERowDeleting As SIPERowChangeEventHandler
        
        Public Event SIPERowDeleted As SIPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSIPERow(ByVal row As SIPERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. It takes 23 arguments, matching the 23 columns
        ''' InitClass creates, in the same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSIPERow( _
                    ByVal IdPersona As String,  _
                    ByVal Apellido As String,  _
                    ByVal Nombre As String,  _
                    ByVal ImpuestoRenta As Decimal,  _
                    ByVal Vacaciones As Decimal,  _
                    ByVal Comisiones As Decimal,  _
                    ByVal Bonificaciones As Decimal,  _
                    ByVal GastoRepresentacion As Decimal,  _
                    ByVal SalarioEspecie As Decimal,  _
                    ByVal Sueldo As Decimal,  _
                    ByVal HorasExtras As Decimal,  _
                    ByVal ImpRentaGastoRepresentacion As Decimal,  _
                    ByVal DecimoGastoRepresentacion As Decimal,  _
                    ByVal PrimasProduccion As Decimal,  _
                    ByVal Combustible As Decimal,  _
                    ByVal Dieta As Decimal,  _
                    ByVal Dividendo As Decimal,  _
                    ByVal PartiBenefiUtilidades As Decimal,  _
                    ByVal Decimo As Decimal,  _
                    ByVal Preaviso As Decimal,  _
                    ByVal Indemnizacion As Decimal,  _
                    ByVal Viaticos As Decimal,  _
                    ByVal Gratificaciones As Decimal) As SIPERow
            ' The new row is detached. It is filled before being added, so the change events fire
            ' once with all values set.
            Dim rowSIPERow As SIPERow = CType(Me.NewRow,SIPERow)
            ' Array positions must match column ordinals: IdPersona is 0, Sueldo is 9,
            ' Gratificaciones is 22. Reordering or inserting a column in InitClass without
            ' updating this line shifts every value into the wrong column. Decimal arguments
            ' cannot be Nothing, so every money column gets a value. To leave one DBNull, use
            ' NewSIPERow instead.
            Dim columnValuesArray() As Object = New Object() {IdPersona, Apellido, Nombre, ImpuestoRenta, Vacaciones, Comisiones, Bonificaciones, GastoRepresentacion, SalarioEspecie, Sueldo, HorasExtras, ImpRentaGastoRepresentacion, DecimoGastoRepresentacion, PrimasProduccion, Combustible, Dieta, Dividendo, PartiBenefiUtilidades, Decimo, Preaviso, Indemnizacion, Viaticos, Gratificaciones}
            ' Values are type- and length-checked as they are assigned. For example, an IdPersona
            ' longer than 255 characters throws here, and the row is never added.
            rowSIPERow.ItemArray = columnValuesArray
            ' The row enters the table in the Added state, and any constraints and row events
            ' apply at this point.
            Me.Rows.Add(rowSIPERow)
            Return rowSIPERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SIPEDataTable = CType(MyBase.Clone,SIPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce a SIPEDataTable rather than a plain DataTable.
            Return New SIPEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdPersona = MyBase.Columns("IdPersona")
            Me.columnApellido = MyBase.Columns("Apellido")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnImpuestoRenta = MyBase.Columns("ImpuestoRenta")
            Me.columnVacaciones = MyBase.Columns("Vacaciones")
            Me.columnComisiones = MyBase.Columns("Comisiones")
            Me.columnBonificaciones = MyBase.Columns("Bonificaciones")
            Me.columnGastoRepresentacion = MyBase.Columns("GastoRepresentacion")
            Me.columnSalarioEspecie = MyBase.Columns("SalarioEspecie")
            Me.columnSueldo = MyBase.Columns("Sueldo")
            Me.columnHorasExtras = MyBase.Columns("HorasExtras")
            Me.columnImpRentaGastoRepresentacion = MyBase.Columns("ImpRentaGastoRepresentacion")
            Me.columnDecimoGastoRepresentacion = MyBase.Columns("DecimoGastoRepresentacion")
            Me.columnPrimasProduccion = MyBase.Columns("PrimasProduccion")
            Me.columnCombustible = MyBase.Columns("Combustible")
            Me.columnDieta = MyBase.Columns("Dieta")
            Me.columnDividendo = MyBase.Columns("Dividendo")
            Me.columnPartiBenefiUtilidades = MyBase.Columns("PartiBenefiUtilidades")
            Me.columnDecimo = MyBase.Columns("Decimo")
            Me.columnPreaviso = MyBase.Columns("Preaviso")
            Me.columnIndemnizacion = MyBase.Columns("Indemnizacion")
            Me.columnViaticos = MyBase.Columns("Viaticos")
            Me.columnGratificaciones = MyBase.Columns("Gratificaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdPersona = New Global.System.Data.DataColumn("IdPersona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPersona)
            Me.columnApellido = New Global.System.Data.DataColumn("Apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellido)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnImpuestoRenta = New Global.System.Data.DataColumn("ImpuestoRenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuestoRenta)
            Me.columnVacaciones = New Global.System.Data.DataColumn("Vacaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacaciones)
            Me.columnComisiones = New Global.System.Data.DataColumn("Comisiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones)
            Me.columnBonificaciones = New Global.System.Data.DataColumn("Bonificaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonificaciones)
            Me.columnGastoRepresentacion = New Global.System.Data.DataColumn("GastoRepresentacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastoRepresentacion)
            Me.columnSalarioEspecie = New Global.System.Data.DataColumn("SalarioEspecie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalarioEspecie)
            Me.columnSueldo = New Global.System.Data.DataColumn("Sueldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSueldo)
            Me.columnHorasExtras = New Global.System.Data.DataColumn("HorasExtras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasExtras)
            Me.columnImpRentaGastoRepresentacion = New Global.System.Data.DataColumn("ImpRentaGastoRepresentacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRentaGastoRepresentacion)
            Me.columnDecimoGastoRepresentacion = New Global.System.Data.DataColumn("DecimoGastoRepresentacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimoGastoRepresentacion)
            Me.columnPrimasProduccion = New Global.System.Data.DataColumn("PrimasProduccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimasProduccion)
            Me.columnCombustible = New Global.System.Data.DataColumn("Combustible", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombustible)
            Me.columnDieta = New Global.System.Data.DataColumn("Dieta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDieta)
            Me.columnDividendo = New Global.System.Data.DataColumn("Dividendo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividendo)
            Me.columnPartiBenefiUtilidades = New Global.System.Data.DataColumn("PartiBenefiUtilidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartiBenefiUtilidades)
            Me.columnDecimo = New Global.System.Data.DataColumn("Decimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimo)
            Me.columnPreaviso = New Global.System.Data.DataColumn("Preaviso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreaviso)
            Me.columnIndemnizacion = New Global.System.Data.DataColumn("Indemnizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndemnizacion)
            Me.columnViaticos = New Global.System.Data.DataColumn("Viaticos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViaticos)
            Me.columnGratificaciones = New Global.System.Data.DataColumn("Gratificaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGratificaciones)
            ' Only the three string columns get a length limit. A 256-character IdPersona,
            ' Apellido or Nombre is rejected on assignment.
            Me.columnIdPersona.MaxLength = 255
            Me.columnApellido.MaxLength = 255
            Me.columnNombre.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSIPERow() As SIPERow
            Return CType(Me.NewRow,SIPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every new row, so every row in Rows is a SIPERow and the
            ' casts in Item and NewSIPERow hold.
            Return New SIPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells DataTable the typed row class, for example so Select can return arrays of
            ' SIPERow.
            Return GetType(SIPERow)
        End Function
        
    End Class
    
End Class
