' Typed row accessors for two tables of a DataSet, DALTERIA and SIPE, turning untyped DataRow
' cells into Double, String and Decimal values. Each property getter looks up its cell through a
' column object held by the row's table reference, converts the boxed value, and rewraps the
' InvalidCastException raised for a DBNull cell as a StrongTypingException. Each setter writes
' straight through the DataRow indexer, so the column's type rules and change events apply as for
' any other DataRow write. The Is...Null and Set...Null pairs are the only way shown to test or
' clear a cell, so callers check IsXNull before reading a nullable column.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DALTERIARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the DALTERIA ImpuestoRenta cell as Double; a DBNull cell makes the getter throw
        ''' instead of returning a default, so callers guard with IsImpuestoRentaNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpuestoRenta() As Double
            Get
                ' The Try exists only to turn the conversion failure on a DBNull cell into a
                ' StrongTypingException; any other exception from the indexer passes through
                ' unchanged.
                Try 
                    ' The indexer returns Object, so CType performs a runtime unboxing conversion;
                    ' a boxed Double comes back as is, while DBNull.Value cannot be converted and
                    ' raises InvalidCastException.
                    Return CType(Me(Me.tableDALTERIA.ImpuestoRentaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' conversion detail stays available when this is caught higher up.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpuestoRenta' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Double always stores a number, so writing 0 leaves
                ' IsImpuestoRentaNull False; only SetImpuestoRentaNull puts DBNull back into the
                ' cell.
                Me(Me.tableDALTERIA.ImpuestoRentaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read the same way as the Double one: a DBNull cell cannot be converted to
        ''' String, so the getter throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveIR() As String
            Get
                Try 
                    ' CType from Object to String returns the stored string as is; only a DBNull
                    ' cell reaches the Catch below.
                    Return CType(Me(Me.tableDALTERIA.ClaveIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaveIR' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the value is checked against the
                ' ClaveIR column's DataType and raises the table's column change events.
                Me(Me.tableDALTERIA.ClaveIRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as ClaveIR, backed by ObservacionesColumn; test
        ''' IsObservacionesNull before reading an Observaciones cell that may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.ObservacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property _Error is backed by ErrorColumn, and its exception message names the column
        ''' 'Error'; Is_ErrorNull and Set_ErrorNull below pair with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Error() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.ErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Error' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.ErrorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Siacap and the string properties after it follow one pattern: getter converts and throws
        ''' StrongTypingException on DBNull, setter writes through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Siacap() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.SiacapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Siacap' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.SiacapColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by NuevaCedulaColumn; a row where this cell was never set or was cleared needs
        ''' IsNuevaCedulaNull checked before the getter is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NuevaCedula() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.NuevaCedulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NuevaCedula' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.NuevaCedulaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by CodPasaporteColumn and guarded by IsCodPasaporteNull further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPasaporte() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.CodPasaporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPasaporte' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.CodPasaporteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by CedulaTransformadaColumn; read, write and null handling match the other string
        ''' properties of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CedulaTransformada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA.CedulaTransformadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CedulaTransformada' in table 'DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA.CedulaTransformadaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for the CodAdicion cell; DataRow.IsNull returns True when the cell holds
        ''' DBNull.Value, so a True here means reading that column through a typed getter would
        ''' fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAdicionNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CodAdicionColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the DBNull.Value singleton, the same marker that IsCodAdicionNull
        ''' tests for, so after this call that check returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAdicionNull()
            Me(Me.tableDALTERIA.CodAdicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair from here down works by the same two steps against
        ''' one column of the DALTERIA table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrelativoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CorrelativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrelativoNull()
            Me(Me.tableDALTERIA.CorrelativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the SecEmpleado cell, run before a value from that column is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.SecEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecEmpleadoNull()
            Me(Me.tableDALTERIA.SecEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the SSocial cell; it reads the same column that SetSSocialNull clears.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSocialNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.SSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSocialNull()
            Me(Me.tableDALTERIA.SSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the Cedula cell; it is a separate column from NuevaCedula and
        ''' CedulaTransformada, and each has its own pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaNull()
            Me(Me.tableDALTERIA.CedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            ' This checks the DALTERIA Apellido column only. The SIPE row has its own Apellido
            ' column with its own null check.
            Return Me.IsNull(Me.tableDALTERIA.ApellidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears the DALTERIA Apellido cell only; the SIPE row's Apellido cell is not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tableDALTERIA.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableDALTERIA.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the Sexo cell; it reads the same column that SetSexoNull clears.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.SexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexoNull()
            Me(Me.tableDALTERIA.SexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodExcepcionNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CodExcepcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodExcepcionNull()
            Me(Me.tableDALTERIA.CodExcepcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.DepartamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartamentoNull()
            Me(Me.tableDALTERIA.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the DiasEnfermedad cell; it reads the same column that SetDiasEnfermedadNull
        ''' clears.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasEnfermedadNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.DiasEnfermedadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasEnfermedadNull()
            Me(Me.tableDALTERIA.DiasEnfermedadColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for the Salario cell; it reads the same column that SetSalarioNull clears.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalarioNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.SalarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalarioNull()
            Me(Me.tableDALTERIA.SalarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Double getter above: when this returns True, reading ImpuestoRenta throws
        ''' StrongTypingException; when False, the getter returns the stored number, which may be 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuestoRentaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.ImpuestoRentaColumn)
        End Function
        
        ''' <summary>
        ''' The only way shown to return the Double ImpuestoRenta cell to DBNull, because the typed
        ''' setter can store only a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuestoRentaNull()
            Me(Me.tableDALTERIA.ImpuestoRentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ClaveIR getter; True means the cell holds DBNull, not merely an empty
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveIRNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.ClaveIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveIRNull()
            Me(Me.tableDALTERIA.ClaveIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableDALTERIA.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the column read by the _Error property; the name keeps the property's
        ''' leading underscore.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ErrorNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.ErrorColumn)
        End Function
        
        ''' <summary>
        ''' Clears the cell behind _Error; afterwards reading _Error throws until a new string is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ErrorNull()
            Me(Me.tableDALTERIA.ErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiacapNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.SiacapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiacapNull()
            Me(Me.tableDALTERIA.SiacapColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the NuevaCedula getter, which throws on a DBNull cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNuevaCedulaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.NuevaCedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNuevaCedulaNull()
            Me(Me.tableDALTERIA.NuevaCedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPasaporteNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CodPasaporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPasaporteNull()
            Me(Me.tableDALTERIA.CodPasaporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the CedulaTransformada getter; SetCedulaTransformadaNull below undoes any
        ''' stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaTransformadaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA.CedulaTransformadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaTransformadaNull()
            Me(Me.tableDALTERIA.CedulaTransformadaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SIPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor taking a DataRowBuilder, so SIPE rows are created inside this
        ''' assembly rather than with New from outside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, since it attaches the row to its table and sets
            ' Me.Table, which the next line reads.
            MyBase.New(rb)
            ' Caches the owning table as SIPEDataTable so every accessor can reach its column
            ' objects without casting again; the cast throws if the row belongs to a table of
            ' another type.
            Me.tableSIPE = CType(Me.Table,SIPEDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the SIPE IdPersona cell as String, throwing StrongTypingException when it holds
        ''' DBNull; IsIdPersonaNull is the guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPersona() As String
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.IdPersonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPersona' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.IdPersonaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The SIPE Apellido getter and setter use tableSIPE.ApellidoColumn, so values written here
        ''' never appear in a DALTERIA row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apellido' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.ApellidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre exists in SIPE with a getter and setter; only the Apellido column of this row has
        ''' a null test and clear method shown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.NombreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this table ImpuestoRenta is Decimal, so two-place amounts are held exactly. The
        ''' DALTERIA column with the same name is Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpuestoRenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.ImpuestoRentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpuestoRenta' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.ImpuestoRentaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vacaciones and the amount properties after it are Decimal: the getter unboxes the cell
        ''' to Decimal and throws StrongTypingException when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vacaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.VacacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vacaciones' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes a Decimal through the indexer; assigning 0D stores zero, which is a value
                ' and not DBNull.
                Me(Me.tableSIPE.VacacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comisiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.ComisionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.ComisionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonificaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.BonificacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bonificaciones' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.BonificacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GastoRepresentacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.GastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GastoRepresentacion' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.GastoRepresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalarioEspecie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.SalarioEspecieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalarioEspecie' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.SalarioEspecieColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sueldo follows the same Decimal pattern; no null test for it is shown, so a DBNull cell
        ''' surfaces only as the getter's exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sueldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.SueldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sueldo' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.SueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorasExtras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.HorasExtrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasExtras' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.HorasExtrasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of ImpRentaGastoRepresentacion; a separate column from ImpuestoRenta and
        ''' from GastoRepresentacion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpRentaGastoRepresentacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.ImpRentaGastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpRentaGastoRepresentacion' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.ImpRentaGastoRepresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimoGastoRepresentacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.DecimoGastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is joined across two source lines with a line continuation; the
                    ' resulting text has the same form as the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DecimoGastoRepresentacion' in table 'SIPE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.DecimoGastoRepresentacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrimasProduccion and the Decimal properties down to Gratificaciones repeat the same
        ''' conversion and exception handling, each with its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrimasProduccion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.PrimasProduccionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimasProduccion' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.PrimasProduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combustible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.CombustibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combustible' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.CombustibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dieta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.DietaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dieta' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.DietaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dividendo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.DividendoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dividendo' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.DividendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartiBenefiUtilidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.PartiBenefiUtilidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartiBenefiUtilidades' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.PartiBenefiUtilidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.DecimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decimo' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.DecimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preaviso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.PreavisoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preaviso' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.PreavisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indemnizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.IndemnizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indemnizacion' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.IndemnizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viaticos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.ViaticosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viaticos' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.ViaticosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gratificaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE.GratificacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gratificaciones' in table 'SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE.GratificacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for the SIPE IdPersona cell; True means the IdPersona getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPersonaNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.IdPersonaColumn)
        End Function
        
        ''' <summary>
        ''' Resets IdPersona to DBNull; a later read of IdPersona throws until a new string is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPersonaNull()
            Me(Me.tableSIPE.IdPersonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            ' The Apellido cell of this SIPE row is checked here. It is a different column from
            ' the Apellido column of the DALTERIA table.
            Return Me.IsNull(Me.tableSIPE.ApellidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears the SIPE Apellido cell; afterwards this row's IsApellidoNull returns True and the
        ''' Apellido getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tableSIPE.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
