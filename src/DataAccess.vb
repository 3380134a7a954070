Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel			' add a reference to the Excel COM component
Imports Access = Microsoft.Office.Interop.Access		' add a reference to the Access COM component


''' <summary>
''' Basic Access DB routines
''' </summary>
Public Class DataAccess
    ' Standard Connection string for Microsoft Access using Jet 4.0
    Public ConnectionStringx As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\temp.mdb;"

    ''' <summary>
    ''' Instance field initializers run in declaration order, so ConnectionStringx already holds the
    ''' path when these connections are built. Moving them above it would build them with an empty
    ''' connection string. The path comes from the working directory when the object is created, not
    ''' from where the executable lives.
    ''' </summary>
    Dim conn As New OleDbConnection(ConnectionStringx)
    ''' <summary>
    ''' conn2 serves only SIPE_Add, SipeInsert and SIPE_Delete; every other method uses conn. Each
    ''' method opens and closes its connection itself, and opening a connection that is already open
    ''' throws, so calls on the same connection must not overlap.
    ''' </summary>
    Dim conn2 As New OleDbConnection(ConnectionStringx)

    Public Sub New()
    End Sub
#Region "Auxiliary"
    ''' <summary>
    ''' Copy a DataReader to a DataTable
    ''' </summary>
    ''' <param name="reader">The DataReader to be copied</param>
    ''' <returns>The resulting DataSet, containing the copied DataReader</returns>
    ''' <remarks>The datareader can only be read once. So it may be necessary to
    ''' copy a datareader before reading it a second time. Also, this method allows
    ''' to add the result of a datareader to a datatable.</remarks>
    Public Function ConvertDataReaderToDataSet(ByVal reader As OleDbDataReader) As DataSet
        Dim ds As New DataSet()
        Dim firstTable As New DataTable()
        Dim schemaTable As DataTable
        ' Columns are built from the reader's schema with their .NET types, so the table keeps the
        ' query's column names and order. Two result columns with the same name would make
        ' Columns.Add throw.
        schemaTable = reader.GetSchemaTable()
        Dim i As Integer
        For i = 0 To schemaTable.Rows.Count - 1
            Dim row As DataRow = schemaTable.Rows(i)
            Dim name As String = row("ColumnName")
            Dim column As New DataColumn(name, CType(row("DataType"), System.Type))
            firstTable.Columns.Add(column)
        Next
        ds.Tables.Add(firstTable)
        ' An empty result still yields a DataSet with one table holding all the columns and no
        ' rows. Database nulls arrive as DBNull and are accepted, since new columns allow nulls.
        While reader.Read()
            Dim row As DataRow = firstTable.NewRow()
            Dim j As Integer
            For j = 0 To reader.FieldCount - 1
                ' Values are copied by ordinal, relying on the reader's fields being in the same
                ' order as the schema rows that built the columns.
                row(j) = reader.GetValue(j)
            Next
            firstTable.Rows.Add(row)
        End While
        Return ds
    End Function
#End Region
#Region "Select/Insert/Delete/Update"

    ''' <summary>
    ''' Returns every row of the saved query Diferencias_DALTERIA_VS_SIPE as a one-table DataSet.
    ''' An error while opening or reading reaches the caller, and a failed read still closes conn.
    ''' </summary>
    Public Function Diferencias_DALTERIA_VS_SIPE() As DataSet
        Diferencias_DALTERIA_VS_SIPE = Nothing
        Dim sqlstring As String = "SELECT * FROM Diferencias_DALTERIA_VS_SIPE "
        Dim cmd As New OleDbCommand(sqlstring, conn)
        ' Open the connection and execute the reader
        Dim reader As OleDbDataReader
        conn.Open()
        Try
            reader = cmd.ExecuteReader()
            ' Convert Reader to Dataset
            Diferencias_DALTERIA_VS_SIPE = ConvertDataReaderToDataSet(reader)
        Finally
            ' ** IMPORTANT ** Remember to close the connection in code
            conn.Close()
        End Try
    End Function


    Public Function SIPE_NoCoincidentesDALTERIA() As DataSet
        SIPE_NoCoincidentesDALTERIA = Nothing
        ' The brackets are required because the saved query name contains spaces.
        Dim sqlstring As String = "SELECT * FROM [SIPE no coincidente con DALTERIA Export]"
        Dim cmd As New OleDbCommand(sqlstring, conn)
        ' Open the connection and execute the reader
        Dim reader As OleDbDataReader
        conn.Open()
        Try
            reader = cmd.ExecuteReader()
            ' Convert Reader to Dataset
            SIPE_NoCoincidentesDALTERIA = ConvertDataReaderToDataSet(reader)
        Finally
            ' ** IMPORTANT ** Remember to close the connection in code
            conn.Close()
        End Try
    End Function

    Public Function DALTERIA_NoCoincidentesSIPE() As DataSet
        DALTERIA_NoCoincidentesSIPE = Nothing
        ' Same pattern as SIPE_NoCoincidentesDALTERIA, reading the opposite direction of the
        ' comparison.
        Dim sqlstring As String = "SELECT * FROM [DALTERIA no coincidente con SIPE Export]"
        Dim cmd As New OleDbCommand(sqlstring, conn)
        ' Open the connection and execute the reader
        Dim reader As OleDbDataReader
        conn.Open()
        Try
            reader = cmd.ExecuteReader()
            ' Convert Reader to Dataset
            DALTERIA_NoCoincidentesSIPE = ConvertDataReaderToDataSet(reader)
        Finally
            ' ** IMPORTANT ** Remember to close the connection in code
            conn.Close()
        End Try
    End Function

    'DALTERIA_TEMP_ADD
    Public Sub DalteriaTemp_Add()
        Dim cmd As New OleDbCommand
        Try
            ' With Jet, StoredProcedure runs the saved query of this name in temp.mdb. The query
            ' must take no parameters because none are supplied.
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DALTERIA_TEMP_ADD"
            cmd.Connection = conn

            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            ' The error is only shown to the user; the caller gets no exception and cannot tell
            ' that the saved query failed.
            MsgBox(ex.Message)
            ' Closing a connection that is already closed has no effect, so this runs whether Open
            ' or the query failed. It leaves conn closed for the next call's Open.
            conn.Close()
        End Try

    End Sub

    'DALTERIA_TEMP_DELETE
    Public Sub DalteriaTemp_Delete()
        Dim cmd As New OleDbCommand
        Try

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DALTERIA_TEMP_DELETE"
            cmd.Connection = conn

            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
        End Try

    End Sub

#Region "Dalteria CRUD"
    ''' <summary>
    ''' Ejecuta el procedimiento Dalteria_Add para agregar datos a la tabla Dalteria
    ''' </summary>
    Public Sub Dalteria_Add()
        Dim cmd As New OleDbCommand
        Try

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DALTERIA_ADD"
            cmd.Connection = conn

            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Función que encapsula los datos a insertar en la tabla Dalteria
    ''' </summary>
    Public Function DalteriaInsert(ByVal CodAdicion As Integer, ByVal Correlativo As String, ByVal SecEmpleado As String, ByVal SSocial As String, ByVal Cedula As String, ByVal Apellido As String, ByVal Nombre As String, ByVal Sexo As String, ByVal CodExcepcion As String, ByVal Departamento As String, ByVal DiasEnfermedad As Integer, ByVal Salario As Double, ByVal ImpuestoRenta As Double, ByVal ClaveIR As String, ByVal Observaciones As String, ByVal Errorx As String, ByVal Siacap As String, ByVal NuevaCedula As String, ByVal CodPasaporte As String) As Boolean
        Try

            ' OleDb ignores the @names in this text and binds parameters by position. The
            ' Parameters.Add calls below must follow the column order of the VALUES list exactly,
            ' which is why the parameter named "Error" still fills @Errorx.
            Dim insertCmd As New OleDbCommand("INSERT INTO DALTERIA (CodAdicion, Correlativo, SecEmpleado, SSocial,   Cedula ,   Apellido ,   Nombre ,   Sexo ,   CodExcepcion ,   Departamento ,   DiasEnfermedad,   Salario,   ImpuestoRenta,   ClaveIR ,   Observaciones ,   Error ,   Siacap ,   NuevaCedula ,   CodPasaporte ) VALUES (@CodAdicion, @Correlativo, @SecEmpleado, @SSocial,   @Cedula ,   @Apellido ,   @Nombre ,   @Sexo ,   @CodExcepcion ,   @Departamento ,   @DiasEnfermedad ,   @Salario ,  @ImpuestoRenta,   @ClaveIR ,   @Observaciones ,   @Errorx ,   @Siacap ,   @NuevaCedula ,   @CodPasaporte )", conn)

            Dim CodAdicionParam As New OleDbParameter("CodAdicion", OleDbType.Integer)
            Dim CorrelativoParam As New OleDbParameter("Correlativo", OleDbType.VarChar)
            Dim SecEmpleadoParam As New OleDbParameter("SecEmpleado", OleDbType.VarChar)
            Dim SSocialParam As New OleDbParameter("SSocial", OleDbType.VarChar)
            Dim CedulaParam As New OleDbParameter("Cedula", OleDbType.VarChar)
            Dim ApellidoParam As New OleDbParameter("Apellido", OleDbType.VarChar)
            Dim NombreParam As New OleDbParameter("Nombre", OleDbType.VarChar)
            Dim SexoParam As New OleDbParameter("Sexo", OleDbType.VarChar)
            Dim CodExcepcionParam As New OleDbParameter("CodExcepcion", OleDbType.VarChar)
            Dim DepartamentoParam As New OleDbParameter("Departamento", OleDbType.VarChar)
            Dim DiasEnfermedadParam As New OleDbParameter("DiasEnfermedad", OleDbType.Integer)
            Dim SalarioParam As New OleDbParameter("Salario", OleDbType.Double)
            Dim ImpuestoRentaParam As New OleDbParameter("ImpuestoRenta", OleDbType.Double)
            Dim ClaveIRParam As New OleDbParameter("ClaveIR", OleDbType.VarChar)
            Dim ObservacionesParam As New OleDbParameter("Observaciones", OleDbType.VarChar)
            Dim ErrorxParam As New OleDbParameter("Error", OleDbType.VarChar)
            Dim SiacapParam As New OleDbParameter("Siacap", OleDbType.VarChar)
            Dim NuevaCedulaParam As New OleDbParameter("NuevaCedula", OleDbType.VarChar)
            Dim CodPasaporteParam As New OleDbParameter("CodPasaporte", OleDbType.VarChar)


            ' Set the parameter values
            CodAdicionParam.Value = CodAdicion
            CorrelativoParam.Value = Correlativo
            SecEmpleadoParam.Value = SecEmpleado
            SSocialParam.Value = SSocial
            CedulaParam.Value = Cedula
            ApellidoParam.Value = Apellido
            NombreParam.Value = Nombre
            SexoParam.Value = Sexo
            CodExcepcionParam.Value = CodExcepcion
            DepartamentoParam.Value = Departamento
            DiasEnfermedadParam.Value = DiasEnfermedad
            SalarioParam.Value = Salario
            ImpuestoRentaParam.Value = ImpuestoRenta
            ClaveIRParam.Value = ClaveIR
            ObservacionesParam.Value = Observaciones
            ErrorxParam.Value = Errorx
            SiacapParam.Value = Siacap
            NuevaCedulaParam.Value = NuevaCedula
            CodPasaporteParam.Value = CodPasaporte

            ' Add the parameter to the Parameters collection. 

            insertCmd.Parameters.Add(CodAdicionParam)
            insertCmd.Parameters.Add(CorrelativoParam)
            insertCmd.Parameters.Add(SecEmpleadoParam)
            insertCmd.Parameters.Add(SSocialParam)
            insertCmd.Parameters.Add(CedulaParam)
            insertCmd.Parameters.Add(ApellidoParam)
            insertCmd.Parameters.Add(NombreParam)
            insertCmd.Parameters.Add(SexoParam)
            insertCmd.Parameters.Add(CodExcepcionParam)
            insertCmd.Parameters.Add(DepartamentoParam)
            insertCmd.Parameters.Add(DiasEnfermedadParam)
            insertCmd.Parameters.Add(SalarioParam)
            insertCmd.Parameters.Add(ImpuestoRentaParam)
            insertCmd.Parameters.Add(ClaveIRParam)
            insertCmd.Parameters.Add(ObservacionesParam)
            insertCmd.Parameters.Add(ErrorxParam)
            insertCmd.Parameters.Add(SiacapParam)
            insertCmd.Parameters.Add(NuevaCedulaParam)
            insertCmd.Parameters.Add(CodPasaporteParam)

            ' Open the connection and execute the insert 
            Dim rowsAdded As Integer
            ' The connection is opened only after every parameter is attached, so a failure while
            ' building the command never leaves it open.
            conn.Open()
            rowsAdded = insertCmd.ExecuteNonQuery()
            conn.Close()

            ' Return True if any row was inserted, 
            ' otherwise false
            Return Convert.ToBoolean(rowsAdded)
        Catch x As Exception
            ' The failure message is shown and swallowed; the function then returns False.
            MsgBox(x.Message)
            conn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Ejecuta el procedimiento Dalteria_Delete para borrar datos de la tabla Dalteria
    ''' </summary>
    Public Sub Dalteria_Delete()
        Dim cmd As New OleDbCommand
        Try


            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DALTERIA_DELETE"
            cmd.Connection = conn

            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the saved query DALTERIA_UPDATE on conn; like the other procedure calls, failures are
    ''' reported only in a message box.
    ''' </summary>
    Public Sub Dalteria_Update()

        Dim cmd As New OleDbCommand
        Try

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "DALTERIA_UPDATE"
            cmd.Connection = conn

            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
        End Try

    End Sub

#End Region


#Region "Sipe CRUD"

    ''' <summary>
    ''' Reads through conn, not conn2, so it shares a connection with the DALTERIA methods and the
    ''' comparison queries.
    ''' </summary>
    Public Function SIPE_Select() As DataSet

        SIPE_Select = Nothing
        Dim sqlstring As String = "SELECT * FROM(SIPE) "
        Dim cmd As New OleDbCommand(sqlstring, conn)
        ' Open the connection and execute the reader
        Dim reader As OleDbDataReader
        conn.Open()
        Try
            reader = cmd.ExecuteReader()
            ' Convert Reader to Dataset
            SIPE_Select = ConvertDataReaderToDataSet(reader)
        Finally
            ' ** IMPORTANT ** Remember to close the connection in code
            conn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Ejecuta el procedimiento Sipe_Add para agregar datos a la tabla Sipe
    ''' </summary>
    Public Sub SIPE_Add()
        Dim cmd As New OleDbCommand
        Try

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "SIPE_ADD"
            ' SIPE procedures run on conn2, so they do not depend on the state of conn.
            cmd.Connection = conn2

            conn2.Open()
            cmd.ExecuteNonQuery()
            conn2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn2.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Función que encapsula los datos a insertar en la tabla Sipe
    ''' </summary>
    Public Function SipeInsert(ByVal IdPersona As String, ByVal Apellido As String, ByVal Nombre As String, ByVal ImpuestoRenta As Double, ByVal Vacaciones As Double, ByVal Comisiones As Double, ByVal Bonificaciones As Double, ByVal GastoRepresentacion As Double, ByVal SalarioEspecie As Double, ByVal Sueldo As Double, ByVal HorasExtras As Double, ByVal ImpRentaGastoRepresentacion As Double, ByVal DecimoGastoRepresentacion As Double, ByVal PrimasProduccion As Double, ByVal Combustible As Double, ByVal Dieta As Double, ByVal Dividendo As Double, ByVal PartiBenefiUtilidades As Double, ByVal Decimo As Double, ByVal Preaviso As Double, ByVal Indemnizacion As Double, ByVal Viaticos As Double, ByVal Gratificaciones As Double)
        Try


            ' As in DalteriaInsert, parameters bind by position, not by name. The twenty-three Add
            ' calls below must stay in the same order as the columns listed here.
            Dim InsertCommand As New OleDbCommand("INSERT INTO SIPE (IdPersona, Apellido, Nombre, ImpuestoRenta, Vacaciones, Comisiones, Bonificaciones, GastoRepresentacion, SalarioEspecie, Sueldo, HorasExtras, ImpRentaGastoRepresentacion, DecimoGastoRepresentacion, PrimasProduccion, Combustible, Dieta, Dividendo, PartiBenefiUtilidades, Decimo, Preaviso, Indemnizacion, Viaticos, Gratificaciones) VALUES (@IdPersona, @Apellido, @Nombre, @ImpuestoRenta, @Vacaciones, @Comisiones, @Bonificaciones, @GastoRepresentacion, @SalarioEspecie, @Sueldo, @HorasExtras, @ImpRentaGastoRepresentacion, @DecimoGastoRepresentacion, @PrimasProduccion, @Combustible, @Dieta, @Dividendo, @PartiBenefiUtilidades, @Decimo, @Preaviso, @Indemnizacion, @Viaticos, @Gratificaciones)", conn2)


            Dim IdPersonaParam As New OleDbParameter("IdPersona", OleDbType.VarChar)
            Dim ApellidoParam As New OleDbParameter("Apellido", OleDbType.VarChar)
            Dim NombreParam As New OleDbParameter("Nombre", OleDbType.VarChar)

            Dim ImpuestoRentaParam As New OleDbParameter("ImpuestoRenta", OleDbType.Double)
            Dim VacacionesParam As New OleDbParameter("Vacaciones", OleDbType.Double)
            Dim ComisionesParam As New OleDbParameter("Comisiones", OleDbType.Double)
            Dim BonificacionesParam As New OleDbParameter("Bonificaciones", OleDbType.Double)
            Dim GastoRepresentacionParam As New OleDbParameter("GastoRepresentacion", OleDbType.Double)
            Dim SalarioEspecieParam As New OleDbParameter("SalarioEspecie", OleDbType.Double)

            Dim SueldoParam As New OleDbParameter("Sueldo", OleDbType.Double)
            Dim HorasExtrasParam As New OleDbParameter("HorasExtras", OleDbType.Double)
            Dim ImpRentaGastoRepresentacionParam As New OleDbParameter("ImpRentaGastoRepresentacion", OleDbType.Double)
            Dim DecimoGastoRepresentacionParam As New OleDbParameter("DecimoGastoRepresentacion", OleDbType.Double)
            Dim PrimasProduccionParam As New OleDbParameter("PrimasProduccion", OleDbType.Double)
            Dim CombustibleParam As New OleDbParameter("Combustible", OleDbType.Double)
            Dim DietaParam As New OleDbParameter("Dieta", OleDbType.Double)
            Dim DividendoParam As New OleDbParameter("Dividendo", OleDbType.Double)
            Dim PartiBenefiUtilidadesParam As New OleDbParameter("PartiBenefiUtilidades", OleDbType.Double)
            Dim DecimoParam As New OleDbParameter("Decimo", OleDbType.Double)
            Dim PreavisoParam As New OleDbParameter("Preaviso", OleDbType.Double)
            Dim IndemnizacionParam As New OleDbParameter("Indemnizacion", OleDbType.Double)
            Dim ViaticosParam As New OleDbParameter("Viaticos", OleDbType.Double)
            Dim GratificacionesParam As New OleDbParameter("Gratificaciones", OleDbType.Double)

            ' Set the mapping for the IDPersona parameter
            IdPersonaParam.Value = IdPersona

            ApellidoParam.Value = Apellido
            NombreParam.Value = Nombre

            ImpuestoRentaParam.Value = ImpuestoRenta
            VacacionesParam.Value = Vacaciones
            ComisionesParam.Value = Comisiones
            BonificacionesParam.Value = Bonificaciones
            GastoRepresentacionParam.Value = GastoRepresentacion
            SalarioEspecieParam.Value = SalarioEspecie

            SueldoParam.Value = Sueldo
            HorasExtrasParam.Value = HorasExtras
            ImpRentaGastoRepresentacionParam.Value = ImpRentaGastoRepresentacion
            DecimoGastoRepresentacionParam.Value = DecimoGastoRepresentacion
            PrimasProduccionParam.Value = PrimasProduccion
            CombustibleParam.Value = Combustible
            DietaParam.Value = Dieta
            DividendoParam.Value = Dividendo
            PartiBenefiUtilidadesParam.Value = PartiBenefiUtilidades
            DecimoParam.Value = Decimo
            PreavisoParam.Value = Preaviso
            IndemnizacionParam.Value = Indemnizacion
            ViaticosParam.Value = Viaticos
            GratificacionesParam.Value = Gratificaciones

            ' Add the parameter to the Parameters collection. 
            InsertCommand.Parameters.Add(IdPersonaParam)

            ' Add the parameter to the Parameters collection. 
            InsertCommand.Parameters.Add(ApellidoParam)
            InsertCommand.Parameters.Add(NombreParam)
            InsertCommand.Parameters.Add(ImpuestoRentaParam)
            InsertCommand.Parameters.Add(VacacionesParam)
            InsertCommand.Parameters.Add(ComisionesParam)
            InsertCommand.Parameters.Add(BonificacionesParam)
            InsertCommand.Parameters.Add(GastoRepresentacionParam)
            InsertCommand.Parameters.Add(SalarioEspecieParam)


            InsertCommand.Parameters.Add(SueldoParam)
            InsertCommand.Parameters.Add(HorasExtrasParam)
            InsertCommand.Parameters.Add(ImpRentaGastoRepresentacionParam)
            InsertCommand.Parameters.Add(DecimoGastoRepresentacionParam)
            InsertCommand.Parameters.Add(PrimasProduccionParam)
            InsertCommand.Parameters.Add(CombustibleParam)
            InsertCommand.Parameters.Add(DietaParam)
            InsertCommand.Parameters.Add(DividendoParam)
            InsertCommand.Parameters.Add(PartiBenefiUtilidadesParam)
            InsertCommand.Parameters.Add(DecimoParam)
            InsertCommand.Parameters.Add(PreavisoParam)
            InsertCommand.Parameters.Add(IndemnizacionParam)
            InsertCommand.Parameters.Add(ViaticosParam)
            InsertCommand.Parameters.Add(GratificacionesParam)

            ' Open the connection and execute the insert 
            Dim rowsAdded As Integer
            conn2.Open()
            rowsAdded = InsertCommand.ExecuteNonQuery()
            conn2.Close()

            ' Return True if any row was inserted, 
            ' otherwise false
            Return Convert.ToBoolean(rowsAdded)
        Catch x As Exception
            ' The failure message is shown and swallowed; the function then returns Nothing.
            MsgBox(x.Message)
            conn2.Close()
        End Try
    End Function

    ''' <summary>
    ''' Ejecuta el procedimiento Sipe_Delete para borrar datos de la tabla Sipe
    ''' </summary>
    Public Sub SIPE_Delete()
        Dim cmd As New OleDbCommand
        Try


            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "SIPE_DELETE"
            cmd.Connection = conn2

            conn2.Open()
            cmd.ExecuteNonQuery()
            conn2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            conn2.Close()
        End Try

    End Sub

#End Region
#End Region
End Class
