''' <summary>
''' Input files as users hand them in: DALTERIA records in their fixed widths and SIPE CSV rows.
''' </summary>
Public Module Data
    Private ReadOnly Widths() As Integer = {1, 5, 5, 7, 15, 14, 14, 1, 2, 2, 2, 7, 7, 2, 1, 1, 3, 15, 1}

    ''' <summary>
    ''' A DALTERIA record; the error field is "E" and the others are fixed.
    ''' </summary>
    Public Function Dalteria(ByVal codAdicion As String, ByVal cedula As String, ByVal apellido As String, ByVal salario As String) As String
        Dim fields() As String = {codAdicion, "00001", "00010", "1234567", cedula, apellido, "JUAN", "M", "00", "01", "03", salario, "50", "A1", "N", "E", "000", "8-1-1", "0"}
        Return String.Concat(fields.Select(Function(f, i) f.PadRight(Widths(i))))
    End Function

    Public Const SipeHeader As String = "IdPersona,Apellido,Nombre,ImpuestoRenta,Vacaciones,Comisiones,Bonificaciones,GastoRepresentacion,SalarioEspecie,Sueldo,HorasExtras,ImpRentaGastoRepresentacion,DecimoGastoRepresentacion,PrimasProduccion,Combustible,Dieta,Dividendo,PartiBenefiUtilidades,Decimo,Preaviso,Indemnizacion,Viaticos,Gratificaciones"

    Public Function Sipe(ByVal idPersona As String, ByVal apellido As String, ByVal sueldo As String) As String
        Return idPersona & "," & apellido & ",Ana,50,1,2,3,4,5," & sueldo & ",6,7,8,9,10,11,12,13,14,15,16,17,18"
    End Function

    Public Function Many(ByVal count As Integer, ByVal row As Func(Of Integer, String)) As String()
        Return Enumerable.Range(1, count).Select(row).ToArray()
    End Function
End Module
