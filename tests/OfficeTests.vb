''' <summary>
''' The jobs that drive Excel and Access. Their paths are the code's own and land under folders
''' named C: and c: in the working directory, where the tests make the folders and files a user would.
''' </summary>
Public Class OfficeTests

    <Fact>
    Public Sub ExportarGridExcelWritesTheGrid()
        Using d As New Driver
            d.Configure(d.Folder)
            Dim form As Form2 = d.Show(Of Form2)()
            form.txtSelectedFile.Text = d.FileIn("dalteria.txt", Dalteria("1", "8-1", "PEREZ", "1000"), Dalteria("2", "8-2", "GOMEZ", "2000"))
            ' Every message box from here on is answered No, including any raised during the
            ' import and the export.
            d.Answer = MsgBoxResult.No
            d.Click(form.cmdImportarDalteria)
            Directory.CreateDirectory("c:/mdb2013")
            d.Click(form.cmdEportarGridExcel)
            Dim lines() As String = File.ReadAllLines("c:/mdb2013/output.xls")
            ' The first line holds the column indices 0 to 18 as headers, followed by one line for
            ' each imported record.
            Assert.Equal(String.Join(vbTab, Enumerable.Range(0, 19)), lines(0))
            Assert.Equal(3, lines.Length)
            Assert.Equal({"2", "00001", "00010", "1234567", "8-2", "GOMEZ"}, lines(2).Split(ControlChars.Tab).Take(6))
        End Using
    End Sub

    <Fact>
    Public Sub DataSetToXlsWritesTheSipeTable()
        Using d As New Driver
            d.Configure(d.Folder)
            Dim form As Form2 = d.Show(Of Form2)()
            form.txtSelectedFile.Text = d.FileIn("sipe.csv", SipeHeader, Sipe("8-1", "Perez", "1000"), Sipe("8-2", "Diaz", "900"))
            d.Click(form.cmdImportarSIPE)
            d.WaitFor(Function() form.cbSIPE.Checked)
            ' Ticked by hand so the both-imports check passes without a DALTERIA import.
            form.cbDALTERIA.Checked = True
            Directory.CreateDirectory("c:/mdb2013")
            d.Click(form.cmdDataSetToXLS)
            ' The import leaves Gratificaciones at 0.
            Dim expected As String = String.Join(vbLf, SipeHeader, Sipe("8-1", "Perez", "1000"), Sipe("8-2", "Diaz", "900")).Replace(",18", ",0")
            ' Commas become tabs to match the tab-separated text the Excel stub saves.
            Assert.Equal(expected.Replace(",", vbTab).Split(ControlChars.Lf), File.ReadAllLines("c:/mdb2013/aog.xls"))
        End Using
    End Sub

    <Fact>
    Public Sub PruebasAccessCompactsTempMdbIntoTemp2Mdb()
        Using d As New Driver
            Directory.CreateDirectory("C:/MDB2013")
            File.Copy("temp.mdb", "C:/MDB2013/temp.mdb")
            Dim form As PruebasAccess = d.Show(Of PruebasAccess)()
            d.Click(form.Button2)
            ' The files are byte-for-byte equal because the Access stub's CompactRepair copies the
            ' source file.
            Assert.Equal(File.ReadAllBytes("temp.mdb"), File.ReadAllBytes("C:/MDB2013/temp2.mdb"))
        End Using
    End Sub

    <Fact>
    Public Sub PruebasAccessWritesCelsiusFahrenheitAndTheAverageIntoBook1()
        Using d As New Driver
            d.FileIn("C:/Book1.xls", "")
            Dim form As PruebasAccess = d.Show(Of PruebasAccess)()
            d.Click(form.Button1)
            Dim lines() As String = File.ReadAllLines("C:/Book1.xls")
            ' Worked example: Fahrenheit is Celsius times 9/5 plus 32, so 5 gives 41 and 50 gives
            ' 122, with Celsius rising by 5 per row from 0.
            Assert.Equal({"0" & vbTab & "32", "5" & vbTab & "41", "50" & vbTab & "122"}, {lines(0), lines(1), lines(10)})
            ' After the eleven rows come two blank lines, the label and then 25, the average of 0
            ' to 50 in steps of 5 (275/11).
            Assert.Equal({"", "", "Average C", "25"}, lines.Skip(11))
        End Using
    End Sub
End Class
