Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SIPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the SIPE table that owns this row. Every helper below reaches its
        ''' column through this field rather than by name. The field must point at the row's table
        ''' before any helper runs, or the member access on it fails with NullReferenceException.
        ''' </summary>
        Private tableSIPE As SIPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            ' DataRow.IsNull with a DataColumn reads the row's default version. That is the
            ' proposed value while an edit opened with BeginEdit is pending, and the current value
            ' otherwise, so a SetNombreNull made inside an open edit already makes this return
            ' True.
            Return Me.IsNull(Me.tableSIPE.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            ' Convert.DBNull is DBNull.Value. Writing it through the indexer raises the table's
            ' ColumnChanging and ColumnChanged events, and it turns an Unchanged row into a
            ' Modified one; an Added row stays Added.
            Me(Me.tableSIPE.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuestoRentaNull() As Boolean
            ' Only DBNull yields True. A stored 0 is a real value, so this check is what tells a
            ' row whose ImpuestoRenta is 0 apart from one whose ImpuestoRenta was never filled.
            Return Me.IsNull(Me.tableSIPE.ImpuestoRentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuestoRentaNull()
            ' If the column has AllowDBNull set to False, the indexer refuses this write with
            ' NoNullAllowedException, and the previous value stays in the row.
            Me(Me.tableSIPE.ImpuestoRentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacacionesNull() As Boolean
            ' This reads the same DataColumn object that SetVacacionesNull writes. After that
            ' setter runs, this returns True until some other value is stored in the column.
            Return Me.IsNull(Me.tableSIPE.VacacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacacionesNull()
            ' On a row that has been deleted but not yet accepted, the indexer cannot write, so
            ' this call raises DeletedRowInaccessibleException instead of clearing the value.
            Me(Me.tableSIPE.VacacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComisionesNull() As Boolean
            ' Passing the DataColumn object rather than a column name skips the name lookup that
            ' the string overload of IsNull performs. The result is the same either way.
            Return Me.IsNull(Me.tableSIPE.ComisionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComisionesNull()
            ' A value cleared here can be brought back by RejectChanges, which restores the row's
            ' original values. AcceptChanges instead makes the DBNull the new original value.
            Me(Me.tableSIPE.ComisionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonificacionesNull() As Boolean
            ' Example: a row loaded with Bonificaciones = 150 gives False. After
            ' SetBonificacionesNull, the same call gives True.
            Return Me.IsNull(Me.tableSIPE.BonificacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonificacionesNull()
            ' Only this one column is written. The row's other columns keep their values and their
            ' null state.
            Me(Me.tableSIPE.BonificacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGastoRepresentacionNull() As Boolean
            ' Each Is…Null helper here tests exactly one column. A null GastoRepresentacion says
            ' nothing about ImpRentaGastoRepresentacion or DecimoGastoRepresentacion, which have
            ' their own checks below.
            Return Me.IsNull(Me.tableSIPE.GastoRepresentacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGastoRepresentacionNull()
            Me(Me.tableSIPE.GastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalarioEspecieNull() As Boolean
            ' Like the other checks, this has no side effects: it neither changes RowState nor
            ' raises column events, so it can be called freely while scanning rows.
            Return Me.IsNull(Me.tableSIPE.SalarioEspecieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalarioEspecieNull()
            Me(Me.tableSIPE.SalarioEspecieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSueldoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.SueldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSueldoNull()
            ' Clearing several amount columns one call at a time raises change events and runs
            ' checks once per column. Wrapping the calls in BeginEdit and EndEdit holds the
            ' row-level RowChanging and RowChanged events and constraint checks until EndEdit.
            Me(Me.tableSIPE.SueldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHorasExtrasNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.HorasExtrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHorasExtrasNull()
            Me(Me.tableSIPE.HorasExtrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpRentaGastoRepresentacionNull() As Boolean
            ' The column object comes from tableSIPE, so this works only for a row that belongs to
            ' a SIPEDataTable; the field's type enforces that.
            Return Me.IsNull(Me.tableSIPE.ImpRentaGastoRepresentacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpRentaGastoRepresentacionNull()
            Me(Me.tableSIPE.ImpRentaGastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimoGastoRepresentacionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.DecimoGastoRepresentacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimoGastoRepresentacionNull()
            ' Writing DBNull when the column already holds DBNull still goes through the indexer
            ' and its events; the helper does not compare with the old value first.
            Me(Me.tableSIPE.DecimoGastoRepresentacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrimasProduccionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.PrimasProduccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrimasProduccionNull()
            Me(Me.tableSIPE.PrimasProduccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCombustibleNull() As Boolean
            ' Example: Combustible stored as 0 returns False here, and Combustible stored as
            ' DBNull returns True.
            Return Me.IsNull(Me.tableSIPE.CombustibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCombustibleNull()
            Me(Me.tableSIPE.CombustibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDietaNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.DietaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDietaNull()
            ' Same rules as the other setters: a deleted row throws
            ' DeletedRowInaccessibleException, and a column that disallows nulls throws
            ' NoNullAllowedException.
            Me(Me.tableSIPE.DietaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDividendoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.DividendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDividendoNull()
            Me(Me.tableSIPE.DividendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartiBenefiUtilidadesNull() As Boolean
            ' Reading happens against the current data only. A value that was null when loaded and
            ' later filled in reports False even though its original version is null.
            Return Me.IsNull(Me.tableSIPE.PartiBenefiUtilidadesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartiBenefiUtilidadesNull()
            Me(Me.tableSIPE.PartiBenefiUtilidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.DecimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimoNull()
            ' A row that is already Modified keeps that state after this write. Only an Unchanged
            ' row changes to Modified.
            Me(Me.tableSIPE.DecimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreavisoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.PreavisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreavisoNull()
            Me(Me.tableSIPE.PreavisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndemnizacionNull() As Boolean
            ' As with every check in this class, the answer depends on which row version is the
            ' default at call time, so results inside an open edit may differ from those after
            ' CancelEdit.
            Return Me.IsNull(Me.tableSIPE.IndemnizacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndemnizacionNull()
            Me(Me.tableSIPE.IndemnizacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViaticosNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.ViaticosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViaticosNull()
            ' If several columns must become null together, the caller decides their order. Each
            ' setter is independent and validates only its own column.
            Me(Me.tableSIPE.ViaticosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGratificacionesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE.GratificacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGratificacionesNull()
            ' This is the last helper of SIPERow. Clearing Gratificaciones leaves every other
            ' amount column of the row as it was.
            Me(Me.tableSIPE.GratificacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DALTERIA_no_coincidente_con_SIPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor to its typed class. Each property and helper
        ''' below reaches its DataColumn through this field without casting Me.Table again.
        ''' </summary>
        Private tableDALTERIA_no_coincidente_con_SIPE As DALTERIA_no_coincidente_con_SIPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not a
            ' DALTERIA_no_coincidente_con_SIPEDataTable. A row of this class therefore cannot be
            ' built for another table type.
            Me.tableDALTERIA_no_coincidente_con_SIPE = CType(Me.Table,DALTERIA_no_coincidente_con_SIPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                ' Unlike the other properties, id has no Try block. A DBNull id surfaces as a
                ' plain InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.idColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the column, which applies its type conversion
                ' and any constraint defined on id when the row belongs to the table.
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAdicion() As Integer
            Get
                Try 
                    ' CType of the boxed column value to Integer succeeds for stored numbers. For
                    ' DBNull it throws InvalidCastException, which the Catch wraps in
                    ' StrongTypingException with the original kept as InnerException.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodAdicionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message quotes the table by its display name, with spaces instead of
                    ' underscores. It is fixed text, so renaming the table or column does not
                    ' change it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAdicion' in table 'DALTERIA no coincidente con SIPE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' There is no null handling in the setter. An Integer can't be Nothing, so
                ' SetCodAdicionNull is the only way in this class to put DBNull back.
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodAdicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Correlativo() As String
            Get
                Try 
                    ' VB's CType of DBNull to String throws InvalidCastException instead of
                    ' returning Nothing. That is what lets the Catch report DBNull. Callers that
                    ' may meet a null should test IsCorrelativoNull first.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CorrelativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Correlativo' in table 'DALTERIA no coincidente con SIPE' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given. A length limit applies only if the column sets
                ' MaxLength, in which case a longer value is rejected with ArgumentException.
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CorrelativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecEmpleado() As String
            Get
                Try 
                    ' Example: with SecEmpleado stored as DBNull, IsSecEmpleadoNull returns True
                    ' and this getter throws StrongTypingException. With text stored, that text is
                    ' returned unchanged.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SecEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecEmpleado' in table 'DALTERIA no coincidente con SIPE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SecEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSocial() As String
            Get
                Try 
                    ' The same pattern holds for every nullable property: read through the typed
                    ' column, convert with CType, and translate InvalidCastException into
                    ' StrongTypingException naming the column.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSocial' in table 'DALTERIA no coincidente con SIPE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cedula() As String
            Get
                Try 
                    ' Cedula is read here as stored. NuevaCedula and CedulaTransformada further
                    ' down are separate columns, and setting one does not update the others in
                    ' this class.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cedula' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apellido' in table 'DALTERIA no coincidente con SIPE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ApellidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    ' Nombre on this row and Nombre on SIPERow are different columns in different
                    ' tables. Nothing in these classes copies one to the other.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sexo() As String
            Get
                Try 
                    ' No check on allowed values happens here: whatever text the column holds is
                    ' returned as is.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sexo' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodExcepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodExcepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodExcepcion' in table 'DALTERIA no coincidente con SIPE' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodExcepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Departamento() As String
            Get
                Try 
                    ' A DBNull Departamento ends in StrongTypingException here, so code listing
                    ' rows should guard with IsDepartamentoNull.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DALTERIA no coincidente con SIPE' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasEnfermedad() As Integer
            Get
                Try 
                    ' Example: a column value of 3 returns 3. After SetDiasEnfermedadNull,
                    ' IsDiasEnfermedadNull returns True, and this getter throws
                    ' StrongTypingException rather than returning 0.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DiasEnfermedadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasEnfermedad' in table 'DALTERIA no coincidente con SIPE' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DiasEnfermedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salario() As Double
            Get
                Try 
                    ' The boxed value is converted to Double by VB's CType rules. Example: a
                    ' stored 1250.5 comes back as 1250.5, while DBNull ends in
                    ' StrongTypingException; IsSalarioNull at the end of the class tests for that
                    ' case.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SalarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salario' in table 'DALTERIA no coincidente con SIPE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SalarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpuestoRenta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ImpuestoRentaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpuestoRenta' in table 'DALTERIA no coincidente con SIPE' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning a Double passes it to the column unchanged. Any rounding or scale
                ' comes only from the column's own data type.
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ImpuestoRentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ClaveIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' ClaveIR follows the string pattern: DBNull is reported through
                    ' StrongTypingException, never as Nothing.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaveIR' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ClaveIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'DALTERIA no coincidente con SIPE' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Error() As String
            Get
                Try 
                    ' This reads the table's Error column, which is separate from DataRow.RowError
                    ' and HasErrors. Writing it through the setter does not flag the row as having
                    ' errors.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Error' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Siacap() As String
            Get
                Try 
                    ' Siacap is read without any format check. Callers get the stored text or
                    ' StrongTypingException.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SiacapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Siacap' in table 'DALTERIA no coincidente con SIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SiacapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NuevaCedula() As String
            Get
                Try 
                    ' Both NuevaCedula and CodPasaporte are plain string columns. Either may be
                    ' DBNull independently of Cedula.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NuevaCedulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NuevaCedula' in table 'DALTERIA no coincidente con SIPE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NuevaCedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPasaporte() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodPasaporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPasaporte' in table 'DALTERIA no coincidente con SIPE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodPasaporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CedulaTransformada() As String
            Get
                Try 
                    ' The message text is split across two literals joined with &; the resulting
                    ' text is one continuous sentence.
                    Return CType(Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaTransformadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CedulaTransformada' in table 'DALTERIA no coincidente con SIPE'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a value here does not recompute or clear Cedula. The two columns are
                ' kept in step only by whatever code writes both.
                Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaTransformadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodAdicionNull() As Boolean
            ' Checks CodAdicion for DBNull. Call this before reading the CodAdicion property,
            ' whose getter throws StrongTypingException on DBNull.
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CodAdicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodAdicionNull()
            ' After this, reading CodAdicion throws StrongTypingException until a number is
            ' assigned again.
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodAdicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrelativoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CorrelativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrelativoNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CorrelativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.SecEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecEmpleadoNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SecEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSocialNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.SSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSocialNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCedulaNull() As Boolean
            ' Example: for a row whose Cedula was never filled, this returns True, and reading
            ' Cedula would throw.
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCedulaNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CedulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.ApellidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.SexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexoNull()
            ' Clearing Sexo to DBNull makes the Sexo getter throw. Code that reads it afterwards
            ' must check IsSexoNull first.
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.SexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodExcepcionNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.CodExcepcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodExcepcionNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.CodExcepcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.DepartamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartamentoNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasEnfermedadNull() As Boolean
            ' Numeric and text columns are tested the same way. Only DBNull counts, so a
            ' DiasEnfermedad of 0 returns False.
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.DiasEnfermedadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasEnfermedadNull()
            Me(Me.tableDALTERIA_no_coincidente_con_SIPE.DiasEnfermedadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalarioNull() As Boolean
            ' Tests Salario for DBNull, letting callers avoid the StrongTypingException that the
            ' Salario getter raises. It returns True, for example, after a load that left Salario
            ' empty.
            Return Me.IsNull(Me.tableDALTERIA_no_coincidente_con_SIPE.SalarioColumn)
        End Function
        
    End Class
    
End Class
