''' <summary>
''' Drives Form2 end to end through Driver: each test gets its own folder and copy of temp.mdb, a
''' Config.xml pointing at that folder, input files built with the Data module, and clicks on the
''' form's buttons. The imports finish asynchronously, so the helpers wait until the form ticks
''' cbDALTERIA or cbSIPE before anything is checked. Results are read back from the message box
''' texts Driver records, from the form's controls, from DataAccess queries on temp.mdb and from the
''' report files written into the folder. A few tests call Convert3, Convert4 or DataAccess
''' directly, with no clicks.
''' </summary>
Public Class Form2Tests

    Private Shared Function Start(ByVal d As Driver) As Form2
        ' Pointing the configuration at the test folder makes the form list that folder and write
        ' its reports there.
        d.Configure(d.Folder)
        Return d.Show(Of Form2)()
    End Function

    Private Shared Sub ImportDalteria(ByVal d As Driver, ByVal form As Form2, ByVal ParamArray lines() As String)
        form.txtSelectedFile.Text = d.FileIn("dalteria.txt", lines)
        d.Click(form.cmdImportarDalteria)
        ' If the import fails or never ends, the box stays clear and WaitFor throws after 60
        ' seconds, listing the messages seen.
        d.WaitFor(Function() form.cbDALTERIA.Checked)
    End Sub

    Private Shared Sub ImportSipe(ByVal d As Driver, ByVal form As Form2, ByVal ParamArray rows() As String)
        form.txtSelectedFile.Text = d.FileIn("sipe.csv", {SipeHeader}.Concat(rows).ToArray())
        d.Click(form.cmdImportarSIPE)
        d.WaitFor(Function() form.cbSIPE.Checked)
    End Sub

    <Fact>
    Public Sub StartFillsDirectorioAndListsItsFiles()
        Using d As New Driver
            d.FileIn("planilla.csv", "x")
            Dim form As Form2 = Start(d)
            Assert.Equal(d.Folder, form.txtPath.Text)
            ' temp.mdb is listed because Driver copies it into the folder; the items are sorted
            ' because the listing order is not what is tested.
            Assert.Equal({"planilla.csv", "temp.mdb"}, form.ListBox1.Items.Cast(Of String)().OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnAListedFileSelectsIt()
        Using d As New Driver
            d.FileIn("planilla.csv", "x")
            Dim form As Form2 = Start(d)
            form.ListBox1.SelectedItem = "planilla.csv"
            ' The expected path joins folder and name with a backslash on every platform.
            Assert.Equal(d.Folder & "\planilla.csv", form.txtSelectedFile.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarConfiguracionIsReadByTheNextStartAndRefusesAnEmptyDirectorio()
        Using d As New Driver
            Dim other As String = Path.GetDirectoryName(d.FileIn("otra\sipe.csv", "x"))
            Dim form As Form2 = Start(d)
            form.txtPath.Text = ""
            ' The blank Directorio is refused with a message and nothing is saved; the second
            ' click then saves the other folder.
            d.Click(form.cmdGuardarConfiguracion)
            form.txtPath.Text = other
            d.Click(form.cmdGuardarConfiguracion)
            form.Close()
            Dim again As Form2 = d.Show(Of Form2)()
            Assert.Equal(other, again.txtPath.Text)
            ' A new Form2 reads the saved configuration and lists only the one file in otra.
            Assert.Equal({"sipe.csv"}, again.ListBox1.Items.Cast(Of String)())
            Assert.Equal({"la ruta de base de datos del backoffice no puede estar en blanco", "Se ha guardado la configuración"}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DalteriaImportFillsTheTableAndTicksOnlyItsBox()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ' Worked cédulas: "8-123 -456" loses its space to become "8-123-456", and "4 555 666"
            ' becomes "4555666".
            ImportDalteria(d, form, Dalteria("1", "8-123 -456", "PEREZ", "1000"), Dalteria("2", "4 555 666", "GOMEZ", "2000"))
            Assert.False(form.cbSIPE.Checked)
            ' The DALTERIA import shows only its count, with no completion message, unlike the
            ' SIPE import.
            Assert.Equal({"Se van a importar 2 de registros"}, d.Messages)
            ' With SIPE empty, every DALTERIA row is one that SIPE lacks.
            Dim rows As DataRowCollection = New DataAccess().DALTERIA_NoCoincidentesSIPE().Tables(0).Rows
            Assert.Equal({"8-123-456", "4555666"}, rows.Cast(Of DataRow)().Select(Function(r) r("CedulaTransformada")))
            Assert.Equal({"PEREZ", "GOMEZ"}, rows.Cast(Of DataRow)().Select(Function(r) r("Apellido")))
        End Using
    End Sub

    <Fact>
    Public Sub SipeImportFillsTheTable()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ImportSipe(d, form, Sipe("8-123-456", "Perez", "1000"), Sipe("4-555-666", "Diaz", "900.5"))
            Assert.False(form.cbDALTERIA.Checked)
            ' Two data rows after the header give a count of 1 in this message.
            Assert.Equal({"Se van a importar 1 de registros", "Importación completada"}, d.Messages)
            Dim rows As DataRowCollection = New DataAccess().SIPE_Select().Tables(0).Rows
            Assert.Equal({"8-123-456", "4-555-666"}, rows.Cast(Of DataRow)().Select(Function(r) r("IdPersona")))
            Assert.Equal(900.5D, rows(1)("Sueldo"))
            ' Viaticos holds the 17 that Sipe puts in that column, while Gratificaciones, given 18
            ' in the file, is stored as 0.
            Assert.Equal(17D, rows(1)("Viaticos"))
            Assert.Equal(0D, rows(1)("Gratificaciones"))
            ' A file whose last row has no line break after it keeps that row too.
            form.txtSelectedFile.Text = Path.Combine(d.Folder, "sin_salto.csv")
            ' The file has no line break at the end, and this import replaces the two earlier
            ' rows, leaving only the new pair.
            File.WriteAllText(form.txtSelectedFile.Text, String.Join(vbLf, SipeHeader, Sipe("8-7-7", "Ruiz", "300"), Sipe("8-8-8", "Soto", "400")))
            d.Click(form.cmdImportarSIPE)
            d.WaitFor(Function() form.cbSIPE.Checked)
            Assert.Equal({"8-7-7", "8-8-8"}, New DataAccess().SIPE_Select().Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) r("IdPersona")))
        End Using
    End Sub

    <Fact>
    Public Sub CancelarStopsEachImport()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ' Three hundred records keep the import running long enough for the cancel click that
            ' follows at once.
            form.txtSelectedFile.Text = d.FileIn("dalteria.txt", Many(300, Function(i) Dalteria("1", "8-" & i, "PEREZ", "1000")))
            d.Click(form.cmdImportarDalteria)
            d.Click(form.cancelAsyncButton)
            d.WaitFor(Function() d.Messages.Contains("Cancelado"))
            form.txtSelectedFile.Text = d.FileIn("sipe.csv", {SipeHeader}.Concat(Many(300, Function(i) Sipe("8-" & i, "Perez", "1000"))).ToArray())
            d.Click(form.cmdImportarSIPE)
            d.Click(form.cancelAsyncButton2)
            ' Four boxes in all: for each import, its count and then Cancelado.
            d.WaitFor(Function() d.Messages.Count = 4)
            Assert.Equal("Cancelado", d.Messages(3))
            Assert.False(form.cbDALTERIA.Checked Or form.cbSIPE.Checked)
            Dim access As New DataAccess()
            Dim dalteriaRows As DataRowCollection = access.DALTERIA_NoCoincidentesSIPE().Tables(0).Rows
            ' Any partial count passes; only a full import of all 300 rows fails the check.
            Assert.InRange(dalteriaRows.Count, 0, 299)
            ' The steps after the rows are skipped, so no cédula is transformed.
            Assert.All(dalteriaRows.Cast(Of DataRow)(), Sub(r) Assert.True(IsDBNull(r("CedulaTransformada"))))
            Assert.InRange(access.SIPE_Select().Tables(0).Rows.Count, 0, 298)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarComparacionWritesTheThreeReports()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ' DALTERIA holds 8-123-456, 8-222-333 and 8-999-111; SIPE holds 8-123-456, 8-222-333
            ' and 4-555-666.
            ImportDalteria(d, form, Dalteria("1", "8-123-456", "PEREZ", "1000"), Dalteria("1", "8-222-333", "GOMEZ", "2000"), Dalteria("1", "8-999-111", "RUIZ", "1500"))
            ImportSipe(d, form, Sipe("8-123-456", "Perez", "1000"), Sipe("8-222-333", "Gomez", "2500"), Sipe("4-555-666", "Diaz", "900"))
            d.Click(form.cmdDataTableToCSV)
            Assert.Equal("Fin de la exportación de archivos", d.Messages.Last())
            Dim report = Function(name As String) File.ReadAllLines(Path.Combine(d.Folder, name))
            ' Worked example: 8-123-456 has 1000 on both sides and appears in no report; 8-222-333
            ' has 2500 in SIPE and 2000 in DALTERIA, so its Diferencia is 500.
            Assert.Equal({"IdPersona,Apellido,Nombre,IngresosReportados,IngresosReportadosSIS,Diferencia", "8-222-333,Gomez,Ana,2500,2000,500"}, report("Diferencias_DALTERIA_VS_SIPE.csv"))
            ' 4-555-666 exists only in SIPE, and its Gratificaciones comes back as 0.
            Assert.Equal({SipeHeader, Sipe("4-555-666", "Diaz", "900").Replace(",18", ",0")}, report("SIPE_NoCoincidentesDALTERIA.csv"))
            ' The header is skipped; 8-999-111 exists only in DALTERIA, and its row ends with the
            ' transformed cédula.
            Assert.Equal({"3,1,00001,00010,1234567,8-999-111,RUIZ,JUAN,M,00,01,3,1500,50,A1,N,E,000,8-1-1,0,8-999-111"}, report("DALTERIA_NoCoincidentesSIPE.csv").Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub ComparisonAndXlsNeedBothImports()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ImportDalteria(d, form, Dalteria("1", "8-123-456", "PEREZ", "1000"))
            d.Click(form.cmdDataTableToCSV)
            d.Click(form.cmdDataSetToXLS)
            ' Skip(1) drops the import's count message; both buttons then refuse with the same
            ' text, and no report is written.
            Assert.Equal({"Debe importar los archivos de DALTERIA y SIPE", "Debe importar los archivos de DALTERIA y SIPE"}, d.Messages.Skip(1))
            Assert.False(File.Exists(Path.Combine(d.Folder, "Diferencias_DALTERIA_VS_SIPE.csv")))
        End Using
    End Sub

    <Fact>
    Public Sub DalteriaImportWithoutAFileSaysSo()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            d.Click(form.cmdImportarDalteria)
            ' Clicked with txtSelectedFile empty, the import stops at once with this message, so
            ' there is nothing to wait for.
            Assert.Equal({"Debe seleccionar el archivo que desea importar"}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Convert3LeavesOutRecordsThatStartWithZeroAndLinesThatDoNotFit()
        Using d As New Driver
            Dim form As Form2 = Start(d)
            ' Of these five lines only the first and the last survive: the record starting with 0,
            ' the short line and the record starting with X are all left out.
            Dim file As String = d.FileIn("dalteria.txt", Dalteria("1", "8-1", "A", "1"), Dalteria("0", "8-2", "B", "2"), "1 too short", Dalteria("X", "8-3", "C", "3"), Dalteria("2", "8-4", "D", "4"))
            Dim table As DataTable = form.Convert3(file).Tables(0)
            Assert.Equal({"8-1", "8-4"}, table.Rows.Cast(Of DataRow)().Select(Function(r) r(4)))
            ' One column for each fixed width in the Data module, nineteen in all.
            Assert.Equal(19, table.Columns.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Convert4JoinsQuotedAmountsAndRenamesRepeatedHeaders()
        Using d As New Driver
            ' Worked example: the repeated Monto becomes Monto_1, Monto# becomes Monto_2, the
            ' quoted "1,234.50" becomes 1234.5 without its comma, and the empty field becomes 0.
            Dim file As String = d.FileIn("sipe.csv", "Id,Monto,Monto,Monto#", "8-1,""1,234.50"",,7")
            Dim table As DataTable = Form2.Convert4(file, ",").Tables(0)
            Assert.Equal({"Id", "Monto", "Monto_1", "Monto_2"}, table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
            ' All four values come back as strings.
            Assert.Equal({"8-1", "1234.5", "0", "7"}, table.Rows(0).ItemArray)
        End Using
    End Sub

    <Fact>
    Public Sub DalteriaInsertBindsItsParametersByPosition()
        Using d As New Driver
            Dim access As New DataAccess()
            ' Nineteen values, one for each DALTERIA field, with numbers at positions 1, 11, 12
            ' and 13.
            access.DalteriaInsert(7, "c2", "c3", "c4", "c5", "c6", "c7", "c8", "c9", "c10", 11, 12.5, 13.5, "c14", "c15", "c16", "c17", "c18", "c19")
            Dim row As DataRow = access.DALTERIA_NoCoincidentesSIPE().Tables(0).Rows(0)
            ' The first column is skipped; each value, read back as text, must sit in the column
            ' of its argument's position, which shows binding by position.
            Assert.Equal({"7", "c2", "c3", "c4", "c5", "c6", "c7", "c8", "c9", "c10", "11", "12.5", "13.5", "c14", "c15", "c16", "c17", "c18", "c19"},
                         row.ItemArray.Skip(1).Take(19).Select(Function(v) CStr(v)))
            ' The sixteenth argument lands in the Error column, matching the sixteenth field of a
            ' Dalteria record.
            Assert.Equal("c16", row("Error"))
        End Using
    End Sub
End Class
