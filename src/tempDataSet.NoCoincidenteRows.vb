Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DALTERIA_no_coincidente_con_SIPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks the Salario cell of this row as empty. The DebuggerNonUserCode attribute, which
        ''' every member below also carries, makes the debugger step over these one-line accessors
        ''' instead of stopping inside them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalarioNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker a DataRow uses for an
            ' empty cell. The write goes through the row indexer, so the table's ColumnChanging
            ' and ColumnChanged events fire and an Unchanged row becomes Modified. If the column
            ' does not allow nulls, the indexer throws NoNullAllowedException and stores nothing.
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SalarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when ImpuestoRenta holds DBNull. Calling it first lets a caller skip a
        ''' typed read that would fail on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuestoRentaNull() As Boolean
            ' Passing the DataColumn object, not its name, avoids a name lookup on each call. The
            ' column comes from the typed table cached on this row, so it always belongs to the
            ' row's own table.
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.ImpuestoRentaColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsImpuestoRentaNull returns True for the row until a value is assigned
        ''' to the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuestoRentaNull()
            ' Uses the same write path as SetSalarioNull. Change events fire and the row state
            ' moves to Modified, so the cleared cell counts as a pending change in RowState.
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ImpuestoRentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ClaveIR. Check it before reading the cell as a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveIRNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.ClaveIRColumn)
        End Function
        
        ''' <summary>
        ''' If the row is inside BeginEdit, the DBNull becomes the proposed value and is kept only
        ''' when EndEdit runs; CancelEdit brings back the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveIRNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ClaveIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string stored in Observaciones is not DBNull, so this returns False for it.
        ''' Only a cell that holds DBNull counts as null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.ObservacionesColumn)
        End Function
        
        ''' <summary>
        ''' Use this instead of assigning an empty string when the cell should read as missing.
        ''' IsNull treats the two values as different.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the cell reached through ErrorColumn. This is an ordinary column value and has
        ''' nothing to do with the RowError text or column error marks that DataRow keeps
        ''' separately; this method does not look at those.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ErrorNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.ErrorColumn)
        End Function
        
        ''' <summary>
        ''' Empties only that cell. It does not clear RowError and does not call ClearErrors on the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ErrorNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the row's current value, like the other null tests. On a deleted row the access
        ''' throws DeletedRowInaccessibleException instead of returning a result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiacapNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.SiacapColumn)
        End Function
        
        ''' <summary>
        ''' A detached row, one created but not yet added to its table, also accepts this
        ''' assignment. Its RowState stays Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiacapNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SiacapColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for NuevaCedula, which goes through the cached typed table like the other
        ''' tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNuevaCedulaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.NuevaCedulaColumn)
        End Function
        
        ''' <summary>
        ''' Clears NuevaCedula with the same event and RowState effects as the other Set...Null
        ''' methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNuevaCedulaNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NuevaCedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when CodPasaporte holds DBNull. An empty string or a zero-length value does
        ''' not count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPasaporteNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CodPasaporteColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CodPasaporte. Any constraint on that column is checked during this
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPasaporteNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodPasaporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CedulaTransformada. Checking first lets the caller avoid reading an empty
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaTransformadaNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaTransformadaColumn)
        End Function
        
        ''' <summary>
        ''' Clears CedulaTransformada through the indexer, so listeners on the table's column-change
        ''' events see the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaTransformadaNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaTransformadaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SIPE_no_coincidente_con_DALTERIARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property and
        ''' null helper below reads its Column properties, so the field must be set before any of
        ''' them runs.
        ''' </summary>
        Private tableSIPE_no_coincidente_con_DALTERIA As SIPE_no_coincidente_con_DALTERIADataTable
        
        ''' <summary>
        ''' The constructor is Friend, so rows can only be built inside this assembly, from a
        ''' DataRowBuilder that a table supplies when it makes a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must come first because the base constructor binds the row to its table. Me.Table
            ' has no value until this call returns.
            MyBase.New(rb)
            ' Casts the base Table once and caches the result so the accessors don't repeat the
            ' cast. If the builder came from a table of another type, CType throws
            ' InvalidCastException here and the row is never created.
            Me.tableSIPE_no_coincidente_con_DALTERIA = CType(Me.Table,SIPE_no_coincidente_con_DALTERIADataTable)
        End Sub
        
        ''' <summary>
        ''' String view of IdPersona. Reading it on an empty cell throws, so call IsIdPersonaNull
        ''' first. A write stores the value through the indexer with the usual change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPersona() As String
            Get
                ' The Try wraps only the read and cast. A DBNull cell cannot convert to String,
                ' and the InvalidCastException it raises is what the Catch turns into a typed
                ' error.
                Try 
                    ' Example: a row loaded with an empty IdPersona holds DBNull.Value.
                    ' CType(DBNull.Value, String) throws, so the getter raises
                    ' StrongTypingException with the cast error as InnerException instead of
                    ' returning Nothing.
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IdPersonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception is passed on as the inner exception, so whoever catches
                    ' StrongTypingException can still see the original cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPersona' in table 'SIPE no coincidente con DALTERIA' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The indexer checks the column's type and any constraints set on it, and throws
                ' if the value breaks them. In that case the cell keeps its old content.
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IdPersonaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Apellido follows the same read-cast-wrap pattern as IdPersona; check IsApellidoNull
        ''' before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    ' For this String column, the Catch is reached when the cell holds DBNull.
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apellido' in table 'SIPE no coincidente con DALTERIA' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ApellidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre works like Apellido: an empty cell raises StrongTypingException, and IsNombreNull
        ''' tells the two cases apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'SIPE no coincidente con DALTERIA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' A write marks the row Modified and raises the column-change events, like the
                ' other setters.
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.NombreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal is a value type and has no Nothing to stand for an empty cell. The getter throws
        ''' instead, and IsImpuestoRentaNull is how this class lets callers tell an empty cell from
        ''' a stored amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpuestoRenta() As Decimal
            Get
                Try 
                    ' Example: a cell holding 1250.50D comes back as 1250.50D. A cell holding
                    ' DBNull.Value makes CType throw, so the caller gets StrongTypingException and
                    ' never 0.
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpuestoRentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpuestoRenta' in table 'SIPE no coincidente con DALTERIA' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a Decimal, this setter cannot store an empty cell;
                ' SetImpuestoRentaNull does that.
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpuestoRentaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vacaciones is a Decimal property with the same rule: check IsVacacionesNull before
        ''' reading, or catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vacaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.VacacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vacaciones' in table 'SIPE no coincidente con DALTERIA' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.VacacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comisiones follows the same Decimal pattern. Reading an empty cell throws instead of
        ''' giving zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comisiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ComisionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones' in table 'SIPE no coincidente con DALTERIA' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ComisionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bonificaciones is a Decimal property; its null state is tested with
        ''' IsBonificacionesNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonificaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.BonificacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bonificaciones' in table 'SIPE no coincidente con DALTERIA' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.BonificacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GastoRepresentacion follows the same Decimal read pattern, and IsGastoRepresentacionNull
        ''' guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GastoRepresentacion() As Decimal
            Get
                Try 
                    ' As in the other getters, the only conversion is CType to Decimal, and any
                    ' InvalidCastException is wrapped in StrongTypingException.
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GastoRepresentacion' in table 'SIPE no coincidente con SISM"& _ 
                            "ECA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GastoRepresentacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SalarioEspecie is a Decimal column. Assigning through the setter replaces any DBNull
        ''' that was there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalarioEspecie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SalarioEspecieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalarioEspecie' in table 'SIPE no coincidente con DALTERIA' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SalarioEspecieColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sueldo reads and writes through the cached column. An empty cell makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sueldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SueldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sueldo' in table 'SIPE no coincidente con DALTERIA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SueldoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HorasExtras follows the same Decimal pattern; its null test is IsHorasExtrasNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorasExtras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.HorasExtrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasExtras' in table 'SIPE no coincidente con DALTERIA' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.HorasExtrasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImpRentaGastoRepresentacion is a Decimal property. Check
        ''' IsImpRentaGastoRepresentacionNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpRentaGastoRepresentacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpRentaGastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpRentaGastoRepresentacion' in table 'SIPE no coincidente "& _ 
                            "con DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpRentaGastoRepresentacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DecimoGastoRepresentacion follows the same pattern, guarded by
        ''' IsDecimoGastoRepresentacionNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimoGastoRepresentacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoGastoRepresentacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DecimoGastoRepresentacion' in table 'SIPE no coincidente con"& _ 
                            " DALTERIA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoGastoRepresentacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrimasProduccion is a Decimal property. Reading it when empty raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrimasProduccion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PrimasProduccionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimasProduccion' in table 'SIPE no coincidente con DALTERIA'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PrimasProduccionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Combustible follows the same read-cast-wrap pattern, and IsCombustibleNull guards the
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Combustible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.CombustibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combustible' in table 'SIPE no coincidente con DALTERIA' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.CombustibleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dieta is a Decimal property, paired with IsDietaNull and SetDietaNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dieta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DietaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dieta' in table 'SIPE no coincidente con DALTERIA' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DietaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dividendo is a Decimal read. An empty cell can be detected beforehand with the row's own
        ''' IsNull on DividendoColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dividendo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DividendoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dividendo' in table 'SIPE no coincidente con DALTERIA' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DividendoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartiBenefiUtilidades is another Decimal property whose getter throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartiBenefiUtilidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PartiBenefiUtilidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartiBenefiUtilidades' in table 'SIPE no coincidente con SIS"& _ 
                            "MECA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PartiBenefiUtilidadesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimo reads and writes the Decimo column as Decimal, with the same exception on an
        ''' empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decimo' in table 'SIPE no coincidente con DALTERIA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Preaviso follows the same pattern. A write of any Decimal, including 0, replaces DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preaviso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PreavisoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preaviso' in table 'SIPE no coincidente con DALTERIA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PreavisoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Indemnizacion is a Decimal property. A stored 0 reads back as 0, while an empty cell
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indemnizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IndemnizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indemnizacion' in table 'SIPE no coincidente con DALTERIA' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IndemnizacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Viaticos follows the same Decimal pattern with the same exception on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viaticos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ViaticosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viaticos' in table 'SIPE no coincidente con DALTERIA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ViaticosColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gratificaciones is the last Decimal property. Reading an empty cell raises
        ''' StrongTypingException with the cast error inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gratificaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GratificacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gratificaciones' in table 'SIPE no coincidente con DALTERIA' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GratificacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when IdPersona holds DBNull. Call this before reading the IdPersona
        ''' property to avoid the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPersonaNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.IdPersonaColumn)
        End Function
        
        ''' <summary>
        ''' Clears IdPersona. This is the only accessor here that stores DBNull in that column; the
        ''' String setter is for values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPersonaNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IdPersonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of the Apellido property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.ApellidoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Apellido. If the column disallows nulls, this throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of the Nombre property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.NombreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Nombre through the indexer with the usual change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This row class's own null test for ImpuestoRenta. It uses its own cached table field,
        ''' not the one in DALTERIA_no_coincidente_con_SIPERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuestoRentaNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpuestoRentaColumn)
        End Function
        
        ''' <summary>
        ''' Lets callers empty ImpuestoRenta, which the Decimal setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuestoRentaNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpuestoRentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Vacaciones holds DBNull; a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacacionesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.VacacionesColumn)
        End Function
        
        ''' <summary>
        ''' Empties Vacaciones so that the Vacaciones getter will throw until a new amount is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacacionesNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.VacacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells an empty Comisiones cell apart from a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComisionesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.ComisionesColumn)
        End Function
        
        ''' <summary>
        ''' Clears Comisiones and marks the row as changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComisionesNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ComisionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of Bonificaciones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonificacionesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.BonificacionesColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Bonificaciones through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonificacionesNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.BonificacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of GastoRepresentacion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGastoRepresentacionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.GastoRepresentacionColumn)
        End Function
        
        ''' <summary>
        ''' Clears GastoRepresentacion; the getter throws after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGastoRepresentacionNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SalarioEspecie, built the same way as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalarioEspecieNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.SalarioEspecieColumn)
        End Function
        
        ''' <summary>
        ''' Empties SalarioEspecie through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalarioEspecieNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SalarioEspecieColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Sueldo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSueldoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.SueldoColumn)
        End Function
        
        ''' <summary>
        ''' Clears Sueldo with the same event and RowState effects as the other Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSueldoNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.SueldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of HorasExtras.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHorasExtrasNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.HorasExtrasColumn)
        End Function
        
        ''' <summary>
        ''' Empties HorasExtras.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHorasExtrasNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.HorasExtrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ImpRentaGastoRepresentacion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpRentaGastoRepresentacionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpRentaGastoRepresentacionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ImpRentaGastoRepresentacion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpRentaGastoRepresentacionNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ImpRentaGastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for DecimoGastoRepresentacion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimoGastoRepresentacionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoGastoRepresentacionColumn)
        End Function
        
        ''' <summary>
        ''' Empties DecimoGastoRepresentacion through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimoGastoRepresentacionNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoGastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of PrimasProduccion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrimasProduccionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.PrimasProduccionColumn)
        End Function
        
        ''' <summary>
        ''' Clears PrimasProduccion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrimasProduccionNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PrimasProduccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards reads of Combustible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombustibleNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.CombustibleColumn)
        End Function
        
        ''' <summary>
        ''' Clears Combustible and marks the row as changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombustibleNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.CombustibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Dieta holds DBNull, so a caller can skip the throwing getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDietaNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.DietaColumn)
        End Function
        
        ''' <summary>
        ''' Clears Dieta. Afterwards IsDietaNull returns True until a Decimal is assigned through
        ''' the Dieta property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDietaNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DietaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
