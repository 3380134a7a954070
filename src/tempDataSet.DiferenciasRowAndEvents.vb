Option Strict Off
Option Explicit On

Partial Public Class tempDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for row-change notifications on the DALTERIA table. Its second argument
    ''' carries the typed DALTERIARow together with the DataRowAction, so a subscriber reads e.Row
    ''' without casting from a plain DataRow.
    ''' </summary>
    Public Delegate Sub DALTERIARowChangeEventHandler(ByVal sender As Object, ByVal e As DALTERIARowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the DALTERIA handler, bound to SIPERowChangeEvent so that subscribers receive
    ''' a SIPERow and the action performed on it.
    ''' </summary>
    Public Delegate Sub SIPERowChangeEventHandler(ByVal sender As Object, ByVal e As SIPERowChangeEvent)
    
    ''' <summary>
    ''' Handler for changes to rows of the DALTERIA_no_coincidente_con_SIPE table. The event
    ''' argument exposes the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub DALTERIA_no_coincidente_con_SIPERowChangeEventHandler(ByVal sender As Object, ByVal e As DALTERIA_no_coincidente_con_SIPERowChangeEvent)
    
    ''' <summary>
    ''' Handler for changes to rows of the SIPE_no_coincidente_con_DALTERIA table. Its event
    ''' argument holds a SIPE_no_coincidente_con_DALTERIARow.
    ''' </summary>
    Public Delegate Sub SIPE_no_coincidente_con_DALTERIARowChangeEventHandler(ByVal sender As Object, ByVal e As SIPE_no_coincidente_con_DALTERIARowChangeEvent)
    
    ''' <summary>
    ''' Handler for changes to DiferenciasEntreDalteriaSIPE rows. Subscribers get the typed row, so
    ''' they can read IdPersona or Diferencia directly from e.Row.
    ''' </summary>
    Public Delegate Sub DiferenciasEntreDalteriaSIPERowChangeEventHandler(ByVal sender As Object, ByVal e As DiferenciasEntreDalteriaSIPERowChangeEvent)
    
    Partial Public Class SIPE_no_coincidente_con_DALTERIARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True only when Dividendo holds DBNull. IsNull tests for the null marker, not for
        ''' an empty or zero value, so a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDividendoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.DividendoColumn)
        End Function
        
        ''' <summary>
        ''' Clears Dividendo by writing Convert.DBNull through the row indexer. It is the one way to
        ''' store a null here, because a Decimal or Double cannot hold Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDividendoNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DividendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PartiBenefiUtilidades. It reads the column object from the cached typed
        ''' table rather than looking the column up by name on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartiBenefiUtilidadesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.PartiBenefiUtilidadesColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PartiBenefiUtilidades. The assignment goes through the normal DataRow
        ''' indexer, so column-change events and row-state tracking apply as they would for any
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartiBenefiUtilidadesNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PartiBenefiUtilidadesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Decimo is DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoColumn)
        End Function
        
        ''' <summary>
        ''' Resets Decimo to DBNull. A later IsDecimoNull call on the same row then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimoNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.DecimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Preaviso is DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreavisoNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.PreavisoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Preaviso through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreavisoNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.PreavisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Indemnizacion is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndemnizacionNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.IndemnizacionColumn)
        End Function
        
        ''' <summary>
        ''' Sets Indemnizacion to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndemnizacionNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.IndemnizacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Viaticos is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViaticosNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.ViaticosColumn)
        End Function
        
        ''' <summary>
        ''' Sets Viaticos to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViaticosNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.ViaticosColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Gratificaciones is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGratificacionesNull() As Boolean
            Return Me.IsNull(Me.tableSIPE_no_coincidente_con_DALTERIA.GratificacionesColumn)
        End Function
        
        ''' <summary>
        ''' Sets Gratificaciones to DBNull. This is the last null accessor pair in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGratificacionesNull()
            Me(Me.tableSIPE_no_coincidente_con_DALTERIA.GratificacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DiferenciasEntreDalteriaSIPERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the table that owns this row. The constructor sets it once, and every
        ''' property and null helper below reads its column objects through it.
        ''' </summary>
        Private tableDiferenciasEntreDalteriaSIPE As DiferenciasEntreDalteriaSIPEDataTable
        
        ''' <summary>
        ''' Rows can only be built from a DataRowBuilder that DataTable hands out, so callers must
        ''' create rows through the table's own row-creation path rather than with New. The
        ''' constructor casts the base Table to the typed table and caches it. The cast fails if the
        ''' row belongs to any other table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiferenciasEntreDalteriaSIPE = CType(Me.Table,DiferenciasEntreDalteriaSIPEDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed read and write of IdPersona. Reading a DBNull makes the String conversion throw
        ''' InvalidCastException, which is rethrown as StrongTypingException naming the column and
        ''' table. Callers should check IsIdPersonaNull before reading when the value may be
        ''' missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPersona() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.IdPersonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPersona' in table 'DiferenciasEntreDalteriaSIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.IdPersonaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Apellido follows the same pattern: the getter converts the stored object to String, and
        ''' a DBNull surfaces as StrongTypingException rather than as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apellido' in table 'DiferenciasEntreDalteriaSIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.ApellidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre uses the same conversion and error wrapping as Apellido. Use IsNombreNull to test
        ''' for a missing value without triggering the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DiferenciasEntreDalteriaSIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.NombreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IngresosReportados is read as Decimal. A null column cannot convert to Decimal, so the
        ''' getter throws StrongTypingException instead of returning 0. A reported amount of zero
        ''' and a missing amount stay distinguishable through IsIngresosReportadosNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresosReportados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IngresosReportados' in table 'DiferenciasEntreDalteriaSIPE' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IngresosReportadosSIS is typed Double, unlike the Decimal used for IngresosReportados
        ''' and Diferencia. Any arithmetic that mixes it with those two values needs an explicit
        ''' conversion between the types. For example, subtracting it from a Decimal requires CDec
        ''' or CDbl on one side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresosReportadosSIS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosSISColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IngresosReportadosSIS' in table 'DiferenciasEntreDalteriaSIPE' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosSISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diferencia is stored and read as Decimal. The row never computes it: the value is
        ''' whatever was assigned through this setter or loaded into the column. A DBNull read
        ''' raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiferenciasEntreDalteriaSIPE.DiferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diferencia' in table 'DiferenciasEntreDalteriaSIPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiferenciasEntreDalteriaSIPE.DiferenciaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when IdPersona is DBNull. This is the guard to call before the IdPersona
        ''' getter, which throws on a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPersonaNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.IdPersonaColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into IdPersona. This is the only way to clear the column, because the String
        ''' setter stores whatever it is given, including an empty string, which is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPersonaNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.IdPersonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Apellido for DBNull. An empty string returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.ApellidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears Apellido to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Nombre for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.NombreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Nombre to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests IngresosReportados for DBNull, letting callers skip the Decimal getter when no
        ''' amount is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresosReportadosNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosColumn)
        End Function
        
        ''' <summary>
        ''' Clears IngresosReportados. A plain numeric assignment cannot express a missing value,
        ''' because the Decimal setter always stores a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresosReportadosNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the Double column IngresosReportadosSIS for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresosReportadosSISNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosSISColumn)
        End Function
        
        ''' <summary>
        ''' Clears IngresosReportadosSIS to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresosReportadosSISNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.IngresosReportadosSISColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Diferencia for DBNull before any read of the Decimal getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiferenciaNull() As Boolean
            Return Me.IsNull(Me.tableDiferenciasEntreDalteriaSIPE.DiferenciaColumn)
        End Function
        
        ''' <summary>
        ''' Clears Diferencia to DBNull. Afterwards IsDiferenciaNull returns True and the getter
        ''' throws until a new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiferenciaNull()
            Me(Me.tableDiferenciasEntreDalteriaSIPE.DiferenciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DALTERIARowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. It is set only in the constructor and exposed read-only, so
        ''' handlers cannot swap it.
        ''' </summary>
        Private eventRow As DALTERIARow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change, Delete or Commit, as defined by
        ''' DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action at construction. Both fields stay fixed for the life of the
        ''' argument object that the DALTERIA handler receives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DALTERIARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row, so handlers need no cast from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DALTERIARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction recorded at construction.
        ''' </summary>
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
    Public Class SIPERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed SIPERow reference, fixed once the constructor has run.
        ''' </summary>
        Private eventRow As SIPERow
        
        ''' <summary>
        ''' Action performed on the SIPE row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values. No copy of the row is taken: handlers see the live row object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SIPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the SIPE row to handlers of SIPERowChangeEventHandler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SIPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the recorded DataRowAction.
        ''' </summary>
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
    Public Class DALTERIA_no_coincidente_con_SIPERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row from the DALTERIA_no_coincidente_con_SIPE table that the event is about.
        ''' </summary>
        Private eventRow As DALTERIA_no_coincidente_con_SIPERow
        
        ''' <summary>
        ''' Action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Records row and action. There is no setter, so the pair cannot change after this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DALTERIA_no_coincidente_con_SIPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the non-matching DALTERIA row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DALTERIA_no_coincidente_con_SIPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action recorded for the non-matching DALTERIA row.
        ''' </summary>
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
    Public Class SIPE_no_coincidente_con_DALTERIARowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row from SIPE_no_coincidente_con_DALTERIA carried by this event. Its null helpers are
        ''' defined earlier in this class.
        ''' </summary>
        Private eventRow As SIPE_no_coincidente_con_DALTERIARow
        
        ''' <summary>
        ''' Action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action for handlers of
        ''' SIPE_no_coincidente_con_DALTERIARowChangeEventHandler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SIPE_no_coincidente_con_DALTERIARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed SIPE_no_coincidente_con_DALTERIARow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SIPE_no_coincidente_con_DALTERIARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction for that row.
        ''' </summary>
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
    Public Class DiferenciasEntreDalteriaSIPERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Difference row carried by the event. Handlers can read its typed properties, such as
        ''' Diferencia, directly.
        ''' </summary>
        Private eventRow As DiferenciasEntreDalteriaSIPERow
        
        ''' <summary>
        ''' Action performed on the difference row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fixes the row and action for the lifetime of this argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DiferenciasEntreDalteriaSIPERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the DiferenciasEntreDalteriaSIPERow. Reading its properties can still
        ''' throw StrongTypingException if a column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DiferenciasEntreDalteriaSIPERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction recorded for the difference row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
