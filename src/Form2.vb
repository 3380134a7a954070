' Loads a folder path from an XML settings file, lists that folder's files, and imports a chosen
' file into the database through the shared DataAccess instance da. Fixed-width files go through
' Convert3 and BackgroundWorker1; comma-delimited files go through Convert4 and BackgroundWorker2.
' Each import parses the file on the UI thread, shows the table in DataGridView1 and asks for
' confirmation. It then passes the DataSet in an ArgumentType to its worker, which inserts row by
' row and reports progress. A successful run ticks cbDALTERIA or cbSIPE, and the CSV and
' spreadsheet exports need both ticks.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports System.Text

Public Class Form2
    ''' <summary>
    ''' Single DataAccess used by the click handlers on the UI thread and by both workers' DoWork
    ''' handlers on background threads; every delete, insert and export query in this form goes
    ''' through it.
    ''' </summary>
    Dim da As DataAccess = New DataAccess
    Friend StrArg As String
    Friend RetVal As Boolean

    ''' <summary>
    ''' Loading the configuration first matters: CargaConfiguracionXML fills txtPath, and
    ''' CargarListaArchivos then lists the folder named there. If the settings file can't be read,
    ''' the error is shown and the listing uses whatever txtPath already held.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargaConfiguracionXML()
        CargarListaArchivos()


        ' The cancel buttons stay off until an import starts; each import handler enables its own
        ' button just before RunWorkerAsync, and each cancel click turns it off again.
        Me.cancelAsyncButton.Enabled = False
        Me.cancelAsyncButton2.Enabled = False
    End Sub

    
    ''' <summary>
    ''' Lets the user pick the source folder. Only an OK result replaces txtPath, but the file list
    ''' is rebuilt afterwards in either case, so it always reflects the current txtPath. Any error,
    ''' including one raised while listing the folder, is shown as a message instead of escaping.
    ''' </summary>
    Private Sub cmdBuscarPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarPath.Click
        Try

            With Me.FolderBrowserDialog1
                Dim DlgRes As DialogResult
                ' Reset clears settings left from any earlier use of the dialog before the
                ' properties below are set again.
                .Reset()
                .Description = " Indique donde se encuentra los archivos de sipe y dalteria "
                .SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)
                .ShowNewFolderButton = False

                DlgRes = .ShowDialog
                If DlgRes = Windows.Forms.DialogResult.OK Then
                    Me.txtPath.Text = .SelectedPath
                End If
                .Dispose()
                Me.CargarListaArchivos()

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ListBox1 with bare file names (no path, no subfolders) from the folder in txtPath;
    ''' ListBox1_SelectedIndexChanged joins the path back on. Clearing first keeps repeated calls
    ''' from duplicating entries. Errors from a missing or invalid folder are not caught here and
    ''' reach the caller.
    ''' </summary>
    Sub CargarListaArchivos()
        Me.ListBox1.Items.Clear()
        Dim directorio As New IO.DirectoryInfo(txtPath.Text)
        Dim archivos As IO.FileInfo

        For Each archivos In directorio.GetFiles()
            Me.ListBox1.Items.Add(archivos.Name)
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Me.txtSelectedFile.Text = txtPath.Text & "\" & ListBox1.SelectedItem
    End Sub

    Private Sub cmdGuardarConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGuardarConfiguracion.Click
        Dim bActualizado As Boolean
        ' Only an empty path is rejected; the path is not checked for existence before it is
        ' saved.
        If txtPath.Text = "" Then
            MsgBox("la ruta de base de datos del backoffice no puede estar en blanco", MsgBoxStyle.Critical, "Error")
        Else
            ' GuardarConfiguarcionxml shows its own success or error message.
            GuardarConfiguarcionxml(txtPath.Text)
            If bActualizado Then
                MsgBox("Configuración actualizada", MsgBoxStyle.Information, "Updater")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serializes a Configuracion holding only Path to Config\Config.xml under the application
    ''' folder, replacing the file's contents; CargaConfiguracionXML reads the same file at
    ''' start-up. The writer is opened before the Try, so a failure to open it, for instance a
    ''' missing Config folder, is not reported by this method and goes to the caller.
    ''' </summary>
    Sub GuardarConfiguarcionxml(ByVal Path As String)
        Dim thisXmlSerializer As XmlSerializer = New XmlSerializer(GetType(Configuracion))
        Dim thisStreamWriter As StreamWriter = New StreamWriter(Application.StartupPath & "\Config\Config.xml")
        Dim ObjSaveConfig As Configuracion = New Configuracion
        Try
            ObjSaveConfig.Path = Path
            thisXmlSerializer.Serialize(thisStreamWriter, ObjSaveConfig)
            ' Closing flushes the XML to disk, so the confirmation below appears only after the
            ' file is complete. If Serialize throws, the Catch shows the full exception text
            ' instead.
            thisStreamWriter.Close()
            MsgBox("Se ha guardado la configuración", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally

            ObjSaveConfig = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Reads Config\Config.xml back into a Configuracion and copies its Path into txtPath. Any
    ''' failure, such as a missing or malformed file, is shown with its full exception text and
    ''' leaves txtPath unchanged.
    ''' </summary>
    Sub CargaConfiguracionXML()
        Dim thisXmlSerializer As XmlSerializer = New XmlSerializer(GetType(Configuracion))
        Dim ObjConfig As Configuracion
        Dim thisStreamReader As StreamReader = Nothing
        Try
            thisStreamReader = New StreamReader(Application.StartupPath & "\Config\Config.xml")
            ObjConfig = CType(thisXmlSerializer.Deserialize(thisStreamReader), Configuracion)
            '-----------------
            txtPath.Text = ObjConfig.Path
            '--------------
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' The reader is closed only if it was created, since the constructor itself may be
            ' what failed.
            If Not thisStreamReader Is Nothing Then thisStreamReader.Close()
            ObjConfig = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Parses the selected fixed-width file, previews it in the grid, and after confirmation starts
    ''' BackgroundWorker1 to load it into the database.
    ''' </summary>
    Private Sub cmdImportarDalteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportarDalteria.Click

        If txtSelectedFile.Text = "" Then
            MsgBox("Debe seleccionar el archivo que desea importar", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        Try
            Dim Iregistros As Integer = 0
            Dim ds As New DataSet
            ' When parsing fails outright, Convert3 shows its own message and returns Nothing; the
            ' Tables(0) access below then throws and lands in this handler's Catch.
            ds = Convert3(txtSelectedFile.Text)
            Me.DataGridView1.DataSource = ds.Tables(0)
            Iregistros = ds.Tables(0).Rows.Count
            ' Unticked so the exports stay blocked until this import finishes;
            ' BackgroundWorker1_RunWorkerCompleted ticks it again only on success.
            Me.cbDALTERIA.Checked = False

            ' The count is the table's row count, which leaves out records Convert3 skipped, so it
            ' can be lower than the number of lines in the file.
            If MsgBox("Se van a importar " & Iregistros & " de registros", MsgBoxStyle.YesNo, "Desea importar datos de DALTERIA?") = MsgBoxResult.Yes Then
                '-----------------------
                da.Dalteria_Delete()
                Me.ProgressBar1.Minimum = 0
                ' Maximum equals the row count because DoWork reports the number of rows inserted
                ' so far, 1 through that count, as its progress value.
                Me.ProgressBar1.Maximum = Iregistros
                Me.cancelAsyncButton.Enabled = True
                Dim ArgObj As New ArgumentType
                ArgObj._ds = ds
                BackgroundWorker1.WorkerReportsProgress = True
                BackgroundWorker1.WorkerSupportsCancellation = True
                ' Starting a worker that is still running throws InvalidOperationException, which
                ' the Catch below shows.
                BackgroundWorker1.RunWorkerAsync(ArgObj)
                '----------------------------

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub


    ''' <summary>
    ''' Parses a fixed-width file into a DataSet with one table of 19 columns named "0" to "18". The
    ''' file is read twice with two parsers over the same widths: the first pass only records the
    ''' line number reached for the status label, and the second builds the rows. Per-line errors go
    ''' to lblMessage and the line is skipped; an error outside the loops shows a message and the
    ''' function returns Nothing.
    ''' </summary>
    Function Convert3(ByVal File As String) As DataSet

        Dim txtFile As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim Parser As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim Row As String()
        Dim RowsCount As Integer = 0
        Dim TableName As String = "Test"
        Dim LineNo As Integer = 0
        Try
            ' Set file name

            txtFile = New _
           Microsoft.VisualBasic.FileIO.TextFieldParser(File)

            txtFile.TextFieldType = FileIO.FieldType.FixedWidth
            ' The 19 widths add up to 105 characters per record. They must stay in step with the
            ' 19 columns added below, the 19 arguments of DalteriaInsert, the widths in Convert2
            ' and the text of Label3.
            txtFile.SetFieldWidths(1, 5, 5, 7, 15, 14, 14, 1, 2, 2, 2, 7, 7, 2, 1, 1, 3, 15, 1)
            ' The second parser reopens the file from its start, with the same widths, for the
            ' pass that keeps data.
            Parser = New _
           Microsoft.VisualBasic.FileIO.TextFieldParser(File)

            ' Set field type encoding
            Parser.TextFieldType = _
                FileIO.FieldType.FixedWidth

            Parser.SetFieldWidths(1, 5, 5, 7, 15, 14, 14, 1, 2, 2, 2, 7, 7, 2, 1, 1, 3, 15, 1)

            Dim ds As New DataSet
            ds.Tables.Add(TableName)

            ' Columns.Add receives the loop index converted to text, so the names are "0" through
            ' "18", one per field width.
            For x As Integer = 0 To 18
                ds.Tables(TableName).Columns.Add(x)
            Next
            ' Counting pass: each record is read only to advance the parser and capture its
            ' LineNumber; no field data is kept.
            Do While Not txtFile.EndOfData

                Try
                    Row = txtFile.ReadFields()

                    LineNo = txtFile.LineNumber
                    If LineNo = 909 Then
                        RowsCount = 0

                    End If

                Catch ex As Exception
                    ' A malformed line is reported and skipped, and the loop continues with the
                    ' next line.
                    Me.lblMessage.Text = ex.Message
                End Try

            Loop
            ' RowsCount only feeds the status label in the second pass; it does not limit how many
            ' rows are added.
            RowsCount = LineNo
            Do While Not Parser.EndOfData


                Try
                    Row = Parser.ReadFields()
                    ' The one-character first field is compared numerically, so a record starting
                    ' with 0 is left out of the table. A first field that can't be read as a
                    ' number makes the comparison throw; the Catch below reports it and the line
                    ' is skipped.
                    If Row(0) <> 0 Then
                        ' Fields are copied in file order, so field n lands in column "n";
                        ' BackgroundWorker1_DoWork passes them to DalteriaInsert by the same
                        ' positions.
                        Dim newrow() As String = {Row(0), Row(1), Row(2), Row(3), Row(4), Row(5), Row(6), Row(7), Row(8), Row(9), Row(10), Row(11), Row(12), Row(13), Row(14), Row(15), Row(16), Row(17), Row(18)}
                        ds.Tables(TableName).Rows.Add(newrow)
                    End If

                    ' Rewritten for every line, including skipped ones, always with the same
                    ' total.
                    Me.lblMessage.Text = "Registros cargados: " & RowsCount - 1
                Catch ex As Exception
                    Me.lblMessage.Text = ex.Message
                End Try
            
            Loop

            Return ds

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes both parsers on every path, including after Return ds.
            If Not txtFile Is Nothing Then txtFile.Close()
            If Not Parser Is Nothing Then Parser.Close()

        End Try


    End Function
    ''' <summary>
    ''' _ds carries the DALTERIA table to BackgroundWorker1, and _ds2 carries the SIPE table to
    ''' BackgroundWorker2.
    ''' </summary>
    Public Class ArgumentType
        Public _a As Integer
        Public _b As Integer
        Public _ds As DataSet
        Public _ds2 As DataSet
    End Class

    ''' <summary>
    ''' Runs on a thread-pool thread. It clears the DALTERIA table again, inserts the rows one at a
    ''' time with their 19 fields in column order, and reports after each insert. After the loop,
    ''' three further da calls run in a fixed order; they are skipped when the import is cancelled
    ''' or an insert throws.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim itera As Integer = 0

        Dim Args As ArgumentType = CType(e.Argument, ArgumentType)
        Dim ds As DataSet = Args._ds
        Try

            Dim iRegistros As Integer = 0

            iRegistros = ds.Tables(0).Rows.Count
            da.Dalteria_Delete()
            With ds.Tables(0)
                For i As Integer = 0 To iRegistros - 1
                    ' Cancellation is checked before each insert, so rows already inserted stay in
                    ' the database and the calls after the loop do not run.
                    If BackgroundWorker1.CancellationPending Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    da.DalteriaInsert(.Rows(i).Item(0), _
                                    .Rows(i).Item(1), _
                                    .Rows(i).Item(2), _
                                    .Rows(i).Item(3), _
                                    .Rows(i).Item(4), _
                                    .Rows(i).Item(5), _
                                    .Rows(i).Item(6), _
                                    .Rows(i).Item(7), _
                                    .Rows(i).Item(8), _
                                    .Rows(i).Item(9), _
                                    .Rows(i).Item(10), _
                                    .Rows(i).Item(11), _
                                    .Rows(i).Item(12), _
                                    .Rows(i).Item(13), _
                                    .Rows(i).Item(14), _
                                    .Rows(i).Item(15), _
                                    .Rows(i).Item(16), _
                                    .Rows(i).Item(17), _
                                    .Rows(i).Item(18))
                    itera = itera + 1
                    ' ProgressPercentage carries a row count here, not a percentage: with 250 rows
                    ' the values go from 1 to 250, matching ProgressBar1.Maximum.
                    BackgroundWorker1.ReportProgress(itera)
                Next
            End With

            ' Reached only after every row was inserted without a cancel or error.
            da.DalteriaTemp_Delete()
            da.DalteriaTemp_Add()
            da.Dalteria_Update()

           
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            ' Setting e.Cancel after a failure makes RunWorkerCompleted see Cancelled, so
            ' cbDALTERIA stays unticked.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Raised on the UI thread, so the label and bar can be set directly.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Me.lblMessage.Text = "importando registro --> " & e.ProgressPercentage
        Me.ProgressBar1.Value = e.ProgressPercentage
    End Sub

    ''' <summary>
    ''' Ticks cbDALTERIA only when DoWork ended without a cancel or error; unlike the SIPE handler,
    ''' it shows no success message.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Cancelled Then
            MsgBox("Cancelado")
        Else

            Me.cbDALTERIA.Checked = True

        End If
       
    End Sub

    ''' <summary>
    ''' CancelAsync only sets CancellationPending; the import stops at DoWork's next check, before
    ''' the next insert, not immediately.
    ''' </summary>
    Private Sub cancelAsyncButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelAsyncButton.Click
        Me.BackgroundWorker1.CancelAsync()
        Me.cancelAsyncButton.Enabled = False
    End Sub
    
    ''' <summary>
    ''' Parses the selected comma-delimited file with Convert4, previews it in the grid, and after
    ''' confirmation starts BackgroundWorker2 to load it into the database.
    ''' </summary>
    Private Sub cmdImportarSIPE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportarSIPE.Click

        Try
            Dim iContador As Integer = 0
            Dim iRegistros As Integer = 0


            Dim dSipexx As New DataSet

            dSipexx = Convert4(Me.txtSelectedFile.Text, ",")
            ' The table holds one more row than the file has data lines, the empty one after the
            ' last line break. With a header and 100 data lines the table has 101 rows, and this
            ' label shows 100.
            lblMessage2.Text = "Total de registros: " & dSipexx.Tables(0).Rows.Count - 1

            DataGridView1.DataSource = dSipexx.Tables(0)
            iRegistros = dSipexx.Tables(0).Rows.Count

            ' Two less than the table's row count, so that ProgressBar2.Maximum equals the last
            ' index BackgroundWorker2 reports. With a header and 100 data lines the table has 101
            ' rows, the worker inserts indexes 0 to 99, and Maximum is 99.
            iRegistros -= 2


            ' Unticked so the exports stay blocked until this import finishes successfully.
            cbSIPE.Checked = False

            ' Repaints the grid and label before the modal question box appears.
            Me.Refresh()
            If MsgBox("Se van a importar " & iRegistros & " de registros", MsgBoxStyle.YesNo, "Desea importar datos de SIPE?") = MsgBoxResult.Yes Then

                da.SIPE_Delete()

                cancelAsyncButton2.Enabled = True
                Me.ProgressBar2.Minimum = 0
                Me.ProgressBar2.Maximum = iRegistros
                Dim ArgObj As New ArgumentType
                ArgObj._ds2 = dSipexx
                BackgroundWorker2.WorkerReportsProgress = True
                BackgroundWorker2.WorkerSupportsCancellation = True
                BackgroundWorker2.RunWorkerAsync(ArgObj)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try


    End Sub

    ''' <summary>
    ''' Reads a delimited text file into a one-table DataSet. The first line gives the column names;
    ''' the rest is read in one go, split into lines, cleared of double-quoted values, then split
    ''' into fields, with empty fields stored as "0". Nothing here catches errors, so a missing
    ''' file, an empty file or a row with more fields than columns throws to the caller.
    ''' </summary>
    Shared Function Convert4(ByVal File As String, ByVal delimiter As String) As DataSet
        Dim ds As New DataSet
        Dim rows() As String
        Dim rows2() As String
        Dim all As String
        Dim reader As StreamReader = New StreamReader(File)
        Dim columns() As String = reader.ReadLine().Split(delimiter.ToCharArray())
        Dim TableName As String = "Test"
        ds.Tables.Add(TableName)

        ' Crea las columnas de la tabla ...
        For Each column As String In columns
            ' Column names are made unique by retrying with _1, _2 and so on: the header A,A,A
            ' gives columns A, A_1 and A_2. The characters #, ' and & are removed after the suffix
            ' is added, so a column A# that follows A also becomes A_1.
            Dim bCreated As Boolean = False
            Dim columnBase As String = column
            Dim suffix As String = ""
            Dim suffixNo As Integer = 0

            ' Trata de crearle un nombre apropiado para que no cause conflicto
            ' de duplicidad de nombres ...
            While bCreated = False
                Dim columnName As String = columnBase & suffix
                columnName = columnName.Replace("#", "")
                columnName = columnName.Replace("'", "")
                columnName = columnName.Replace("&", "")

                If (Not ds.Tables(TableName).Columns.Contains(columnName)) Then
                    ds.Tables(TableName).Columns.Add(columnName)
                    bCreated = True
                Else
                    suffixNo = suffixNo + 1
                    suffix = "_" + suffixNo.ToString()
                End If
            End While
        Next

        ' Lee todas las filas ...
        all = reader.ReadToEnd()
        reader.Close()
        ' A file holding only a header leaves all empty; it is not extended, and the split still
        ' yields one empty element.
        If all <> "" And Not all.EndsWith(vbLf) Then all &= vbLf
        ' Lines are split on line feed only. With CRLF line ends, each row's last field keeps its
        ' carriage return. The data always ends in a line break, which leaves one empty element that
        ' becomes a final row holding "0".
        rows = all.Split(vbLf.ToCharArray())
        ' rows2 collects the cleaned lines in the same order, growing by one element per line
        ' through ReDim Preserve.
        ReDim rows2(0)
        Dim i As Integer = 0

        'Limpiamos el string para que coincida con el delimitador de la tabla
        '--------------------------------------------------------------
        For Each r As String In rows
            Dim strClean As String = ""
            ' Rows without a double quote pass through unchanged.
            Dim strCheckQuotes As Boolean = VerificarComillas(r)

            If (strCheckQuotes = True) Then

                Dim query As String = """"
                Dim ubication As Integer
                Dim ubication2 As Integer
                Dim lenquote As Integer
                Dim strbeforequote As String
                Dim strafterquote As String
                Dim lenstr As Integer
                Dim filtro As Double


                ' Each pass removes the first pair of double quotes and replaces the text between
                ' them with that text converted to Double and back, using the current culture. For
                ' 1,"2,500",x under a culture with comma as group separator, the quotes are at
                ' positions 3 and 9, lenquote is 5, and Substring(3, 5) is 2,500. That becomes
                ' 2500, so the row becomes 1,2500,x. Quoted text must be numeric, or the
                ' conversion throws out of Convert4.
                Do While VerificarComillas(r) = True
                    ubication = InStr(1, r, query, CompareMethod.Binary)
                    ubication2 = InStr(ubication + 1, r, query, CompareMethod.Binary)
                    lenquote = ubication2 - ubication - 1
                    filtro = r.Substring(ubication, lenquote)
                    lenstr = r.Length
                    strbeforequote = Microsoft.VisualBasic.Left(r, ubication - 1)
                    strafterquote = Microsoft.VisualBasic.Right(r, lenstr - ubication2)
                    r = strbeforequote & CStr(filtro) & strafterquote
                    strClean = r
                Loop

            Else
                strClean = r

            End If

            ReDim Preserve rows2(i)
            rows2(i) = strClean
            i += 1
        Next
        '--------------------------------------------------------------

        For Each row As String In rows2
            ' Llena de datos el renglon ..
            Dim newrow As String() = row.Split(delimiter.ToCharArray())
            ' icontador tracks the position so empty fields can be overwritten in place; an empty
            ' item is stored as "0", because assigning 0 to a String element converts it to text.
            Dim icontador As Integer = 0
            For Each item As String In newrow
                '------------------------
                If String.IsNullOrEmpty(item) Then

                    newrow(icontador) = 0


                Else
                    newrow(icontador) = item
                End If
                icontador += 1
            Next
            '---------------------------------
            ds.Tables(TableName).Rows.Add(newrow)
        Next

        Return ds
    End Function
    ''' <summary>
    ''' Verifica si una cadena contiene dobles comillas
    ''' </summary>
    ''' <param name="row">string</param>
    ''' <returns>boolean</returns>
    ''' <remarks></remarks>
    Public Shared Function VerificarComillas(ByVal row As String) As Boolean
        Dim query As String = """"
        Dim ubication As Integer
        ' InStr is 1-based and returns 0 when the quote is absent, so any positive result means at
        ' least one quote.
        ubication = InStr(1, row, query, CompareMethod.Binary)
        If ubication > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Runs on a thread-pool thread. It clears the SIPE table again and inserts every row except
    ''' the last, the filler row Convert4 adds from the final line break. Each insert passes the
    ''' first 22 columns by position plus a literal 0, so the file's header needs at least 22
    ''' fields; otherwise the first insert throws and the import ends as cancelled.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

        
        Dim itera As Integer = 0

        Dim Args As ArgumentType = CType(e.Argument, ArgumentType)
        Dim ds As DataSet = Args._ds2
        Try

            Dim iRegistros As Integer = 0

            iRegistros = ds.Tables(0).Rows.Count
            da.SIPE_Delete()
            With ds.Tables(0)
                ' Stopping at Count - 2 skips the last table row; with 101 rows, indexes 0 to 99
                ' are inserted.
                For i As Integer = 0 To iRegistros - 2
                    If BackgroundWorker2.CancellationPending Then
                        e.Cancel = True
                        Exit Sub
                    End If

                    da.SipeInsert(.Rows(i).Item(0), _
                                    .Rows(i).Item(1), _
                                    .Rows(i).Item(2), _
                                    .Rows(i).Item(3), _
                                    .Rows(i).Item(4), _
                                    .Rows(i).Item(5), _
                                    .Rows(i).Item(6), _
                                    .Rows(i).Item(7), _
                                    .Rows(i).Item(8), _
                                    .Rows(i).Item(9), _
                                    .Rows(i).Item(10), _
                                    .Rows(i).Item(11), _
                                    .Rows(i).Item(12), _
                                    .Rows(i).Item(13), _
                                    .Rows(i).Item(14), _
                                    .Rows(i).Item(15), _
                                    .Rows(i).Item(16), _
                                    .Rows(i).Item(17), _
                                    .Rows(i).Item(18), _
                                    .Rows(i).Item(19), _
                                    .Rows(i).Item(20), _
                                    .Rows(i).Item(21), _
                                    0)
                    ' Reports the zero-based index, so the last value equals ProgressBar2.Maximum
                    ' as set by cmdImportarSIPE_Click.
                    BackgroundWorker2.ReportProgress(i)
                Next
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Raised on the UI thread; the number shown is the zero-based row index, one less than the
    ''' rows inserted so far.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged

        Me.lblMessage2.Text = "importando registro --> " & e.ProgressPercentage
        Me.ProgressBar2.Value = e.ProgressPercentage

    End Sub


    ''' <summary>
    ''' Ticks cbSIPE when the SIPE import ends; BackgroundWorker1_RunWorkerCompleted handles the
    ''' DALTERIA import.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        ' DoWork catches its own exceptions and marks the import cancelled, so a failed import
        ' leaves the box unticked.
        If e.Cancelled Then
            MsgBox("Cancelado")
        Else

            Me.cbSIPE.Checked = True
            MsgBox("Importación completada")

        End If

    End Sub

    ''' <summary>
    ''' Works like the DALTERIA cancel: the worker stops before its next insert and keeps the rows
    ''' already written.
    ''' </summary>
    Private Sub cancelAsyncButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelAsyncButton2.Click
        Me.BackgroundWorker2.CancelAsync()
        Me.cancelAsyncButton2.Enabled = False
    End Sub

    ''' <summary>
    ''' Exports run only when both check boxes are ticked, which the two completion handlers do
    ''' after a successful import.
    ''' </summary>
    Private Sub cmdDataTableToCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataTableToCSV.Click
        Try
            If Me.cbSIPE.Checked = True And Me.cbDALTERIA.Checked = True Then
                Me.ExportarArchivos()
            Else
                MsgBox("Debe importar los archivos de DALTERIA y SIPE", MsgBoxStyle.Critical, "Error")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Runs three comparison queries through da, takes the first table of each and writes it as a
    ''' comma-separated file in the configured folder under a fixed name, replacing any earlier
    ''' file. A query or write failure stops the remaining files and reaches
    ''' cmdDataTableToCSV_Click's Catch.
    ''' </summary>
    Public Sub ExportarArchivos()
        Dim dSipNoEncontrado As DataSet
        Dim dsSismeNoEncontrado As DataSet
        Dim dDiferencias As DataSet

        dSipNoEncontrado = da.DALTERIA_NoCoincidentesSIPE
        dsSismeNoEncontrado = da.SIPE_NoCoincidentesDALTERIA
        dDiferencias = da.Diferencias_DALTERIA_VS_SIPE


        Dim dtSipeNoencontrado As DataTable = dSipNoEncontrado.Tables(0)
        Dim dtSisNoencontrado As DataTable = dsSismeNoEncontrado.Tables(0)
        Dim dtdiferencai As DataTable = dDiferencias.Tables(0)

        Dim Ruta1 As String = txtPath.Text & "\"

        '-----------------------------------------
        Me.DataTable2CSV(dtSipeNoencontrado, Ruta1 & "DALTERIA_NoCoincidentesSIPE.csv", ",")
        Me.DataTable2CSV(dtSisNoencontrado, Ruta1 & "SIPE_NoCoincidentesDALTERIA.csv", ",")
        Me.DataTable2CSV(dtdiferencai, Ruta1 & "Diferencias_DALTERIA_VS_SIPE.csv", ",")

        MsgBox("Fin de la exportación de archivos")

    End Sub
    ''' <summary>
    ''' Writes a header line of column names, then one line per row, each value's text joined with
    ''' sepChar. Values are not quoted or escaped, and DBNull values come out empty. The file is
    ''' created or overwritten with the StreamWriter default UTF-8 encoding, and Finally closes it
    ''' even when writing fails, while the exception still goes to the caller.
    ''' </summary>
    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)
        Dim writer As System.IO.StreamWriter = Nothing
        Try
            writer = New System.IO.StreamWriter(filename)

            ' first write a line with the columns name
            Dim sep As String = ""
            Dim builder As New System.Text.StringBuilder
            For Each col As DataColumn In table.Columns
                builder.Append(sep).Append(col.ColumnName)
                ' The separator is set only after the first column, so no line starts with one:
                ' columns A, B and C give A,B,C.
                sep = sepChar
            Next
            writer.WriteLine(builder.ToString())

            ' then write all the rows
            For Each row As DataRow In table.Rows
                sep = ""
                builder = New System.Text.StringBuilder

                For Each col As DataColumn In table.Columns
                    builder.Append(sep).Append(row(col.ColumnName))
                    sep = sepChar
                Next
                writer.WriteLine(builder.ToString())

            Next
        Finally
            If Not writer Is Nothing Then writer.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid's current contents into a new, visible workbook through Office interop:
    ''' header texts go in row 1 and cell values from row 2 on. The workbook is then saved to a
    ''' fixed file and the application quits.
    ''' </summary>
    Private Sub cmdEportarGridExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEportarGridExcel.Click

        Dim m_objExcel As New Excel.ApplicationClass()
        Dim m_objWorkbook As Excel._Workbook
        Dim mobjWorksheet As Excel._Worksheet
        Dim i As Integer
        Dim j As Integer

        m_objWorkbook = m_objExcel.Workbooks.Add

        mobjWorksheet = Nothing
        m_objExcel.Visible = True

        mobjWorksheet = m_objWorkbook.Sheets("Hoja1")

        mobjWorksheet = m_objWorkbook.ActiveSheet

        mobjWorksheet.Name = "Exported from gridview"

        For i = 1 To Me.DataGridView1.Columns.Count
            mobjWorksheet.Cells(1, i) = Me.DataGridView1.Columns(i - 1).HeaderText
        Next

        ' Stops one row short of the grid's row count, so the grid's last row is not copied. Grid
        ' row i and column j go to sheet cell (i + 2, j + 1), since sheet cells are 1-based and
        ' row 1 holds the headers.
        For i = 0 To Me.DataGridView1.Rows.Count() - 2 Step 1
            For j = 0 To Me.DataGridView1.Columns.Count() - 1 Step 1
                mobjWorksheet.Cells(i + 2, j + 1) = Me.DataGridView1.Rows(i).Cells(j).Value.ToString()
            Next
        Next
        ' The workbook is saved in exclusive access mode before Quit closes the application.
        m_objWorkbook.SaveAs("c:\mdb2013\output.xls", , , , , , Excel.XlSaveAsAccessMode.xlExclusive)

        m_objExcel.Quit() 'quit excel

    End Sub

    ''' <summary>
    ''' Same gate as the CSV export: both check boxes must be ticked.
    ''' </summary>
    Private Sub cmdDataSetToXLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataSetToXLS.Click

        If Me.cbSIPE.Checked = True And Me.cbDALTERIA.Checked = True Then
            ExportXLS()
        Else
            MsgBox("Debe importar los archivos de DALTERIA y SIPE", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Builds a spreadsheet from da.SIPE_Select through late binding with CreateObject, so every
    ''' call on xlapp is resolved at run time. Column names go in bold in row 1, and values fill
    ''' rows from 2 down, one column at a time.
    ''' </summary>
    Public Sub ExportXLS()

        Dim ds As New DataSet
        ds = da.SIPE_Select()

        Dim xlapp As Object
        xlapp = CreateObject("Excel.Application")

        'Add a workbook. 
        xlapp.SheetsInNewWorkbook = 1
        xlapp.Workbooks.Add()

        'Working with first worksheet 
        xlapp.Worksheets(1).Select()

        Dim col As Integer = 1
        For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
            xlapp.Cells(1, col).value = ds.Tables(0).Columns(i).ColumnName
            xlapp.Cells(1, col).EntireRow.Font.Bold = True
            col += 1
        Next

        Dim r As Integer = 2
        Dim k As Integer = 1
        ' The outer loop runs over columns and the inner loop over rows: for a table of 3 columns
        ' and 2 rows the cells are written A2, A3, then B2, B3, then C2, C3.
        For j As Integer = 0 To (ds.Tables(0).Columns.Count - 1)
            r = 2
            For i As Integer = 0 To (ds.Tables(0).Rows.Count - 1)
                xlapp.Cells(r, k).Value = ds.Tables(0).Rows(i).ItemArray(j)
                r += 1
            Next
            k += 1
        Next

        ' With alerts off, SaveAs overwrites an existing file and the close below goes ahead
        ' without asking to save.
        xlapp.Application.DisplayAlerts = False
        ' HERE YOU ADD THE PATH FILE OF THE SPREADSHEET :

        xlapp.ActiveCell.Worksheet.SaveAs("c:\mdb2013\aog.xls")

        'Close the workbook. 
        xlapp.Workbooks.Close()
        xlapp = Nothing
    End Sub
    ''' <summary>
    ''' Builds an empty table whose 19 columns follow the fixed-width field order used by Convert2.
    ''' Most columns are strings; CodAdicion and DiasEnfermedad are Int32, and Salario and
    ''' ImpuestoRenta are Double. Text stored into those four is converted on assignment, and text
    ''' that isn't a valid number throws ArgumentException.
    ''' </summary>
    Private Function MakeNamesTable() As DataTable

        ' Create a new DataTable.
        Dim dalteriaTable As New DataTable("Dalteriax")

        Dim CodAdicionColumn As New DataColumn
        CodAdicionColumn.DataType = System.Type.GetType("System.Int32")
        CodAdicionColumn.ColumnName = "CodAdicion"
        dalteriaTable.Columns.Add(CodAdicionColumn)


        Dim CorrelativoColumn As New DataColumn
        CorrelativoColumn.DataType = System.Type.GetType("System.String")
        CorrelativoColumn.ColumnName = "Correlativo"
        dalteriaTable.Columns.Add(CorrelativoColumn)

        Dim SecEmpleadoColumn As New DataColumn
        SecEmpleadoColumn.DataType = System.Type.GetType("System.String")
        SecEmpleadoColumn.ColumnName = "SecEmpleado"
        dalteriaTable.Columns.Add(SecEmpleadoColumn)

        Dim SSocialColumn As New DataColumn
        SSocialColumn.DataType = System.Type.GetType("System.String")
        SSocialColumn.ColumnName = "SSocial"
        dalteriaTable.Columns.Add(SSocialColumn)

        Dim CedulaColumn As New DataColumn
        CedulaColumn.DataType = System.Type.GetType("System.String")
        CedulaColumn.ColumnName = "Cedula"
        dalteriaTable.Columns.Add(CedulaColumn)

        Dim ApellidoColumn As New DataColumn
        ApellidoColumn.DataType = System.Type.GetType("System.String")
        ApellidoColumn.ColumnName = "Apellido"
        dalteriaTable.Columns.Add(ApellidoColumn)

        Dim NombreColumn As New DataColumn
        NombreColumn.DataType = System.Type.GetType("System.String")
        NombreColumn.ColumnName = "Nombre"
        dalteriaTable.Columns.Add(NombreColumn)

        Dim SexoColumn As New DataColumn
        SexoColumn.DataType = System.Type.GetType("System.String")
        SexoColumn.ColumnName = "Sexo"
        dalteriaTable.Columns.Add(SexoColumn)

        Dim CodExcepcionColumn As New DataColumn
        CodExcepcionColumn.DataType = System.Type.GetType("System.String")
        CodExcepcionColumn.ColumnName = "CodExcepcion"
        dalteriaTable.Columns.Add(CodExcepcionColumn)

        Dim DepartamentoColumn As New DataColumn
        DepartamentoColumn.DataType = System.Type.GetType("System.String")
        DepartamentoColumn.ColumnName = "Departamento"
        dalteriaTable.Columns.Add(DepartamentoColumn)

        Dim DiasEnfermedadColumn As New DataColumn
        DiasEnfermedadColumn.DataType = System.Type.GetType("System.Int32")
        DiasEnfermedadColumn.ColumnName = "DiasEnfermedad"
        dalteriaTable.Columns.Add(DiasEnfermedadColumn)

        Dim SalarioColumn As New DataColumn
        SalarioColumn.DataType = System.Type.GetType("System.Double")
        SalarioColumn.ColumnName = "Salario"
        dalteriaTable.Columns.Add(SalarioColumn)

        Dim ImpuestoRentaColumn As New DataColumn
        ImpuestoRentaColumn.DataType = System.Type.GetType("System.Double")
        ImpuestoRentaColumn.ColumnName = "ImpuestoRenta"
        dalteriaTable.Columns.Add(ImpuestoRentaColumn)

        Dim ClaveIRColumn As New DataColumn
        ClaveIRColumn.DataType = System.Type.GetType("System.String")
        ClaveIRColumn.ColumnName = "ClaveIR"
        dalteriaTable.Columns.Add(ClaveIRColumn)

        Dim ObservacionesColumn As New DataColumn
        ObservacionesColumn.DataType = System.Type.GetType("System.String")
        ObservacionesColumn.ColumnName = "Observaciones"
        dalteriaTable.Columns.Add(ObservacionesColumn)

        Dim ErrorColumn As New DataColumn
        ErrorColumn.DataType = System.Type.GetType("System.String")
        ErrorColumn.ColumnName = "Error"
        dalteriaTable.Columns.Add(ErrorColumn)

        Dim SiacapColumn As New DataColumn
        SiacapColumn.DataType = System.Type.GetType("System.String")
        SiacapColumn.ColumnName = "Siacap"
        dalteriaTable.Columns.Add(SiacapColumn)

        Dim NuevaCedulaColumn As New DataColumn
        NuevaCedulaColumn.DataType = System.Type.GetType("System.String")
        NuevaCedulaColumn.ColumnName = "NuevaCedula"
        dalteriaTable.Columns.Add(NuevaCedulaColumn)

        Dim CodPasaporteColumn As New DataColumn
        CodPasaporteColumn.DataType = System.Type.GetType("System.String")
        CodPasaporteColumn.ColumnName = "CodPasaporte"
        dalteriaTable.Columns.Add(CodPasaporteColumn)

        Return dalteriaTable
    End Function

    ''' <summary>
    ''' Parses the fixed-width file at a fixed path into the typed table from MakeNamesTable. The
    ''' outer loop reads the first record and discards it, then the inner loop reads every remaining
    ''' record, so the outer loop body runs only once. Only MalformedLineException is caught per
    ''' line; a value that doesn't fit a typed column throws out of Convert2.
    ''' </summary>
    Function Convert2() As DataSet
        Dim TxtFld As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim TxtArrStr() As String
        Dim TxtNextLine As Integer = 0
        Dim Sline As String = " "
        Dim colNum As Integer = 0

        TxtFld = New Microsoft.VisualBasic.FileIO.TextFieldParser("C:\MDB2013\dalteria.txt")
        Dim ds As New DataSet

        Dim DalteriaTable As DataTable
        DalteriaTable = MakeNamesTable()

        TxtFld.TextFieldType = FileIO.FieldType.FixedWidth
        TxtFld.SetFieldWidths(1, 5, 5, 7, 15, 14, 14, 1, 2, 2, 2, 7, 7, 2, 1, 1, 3, 15, 1)


        Do While Not TxtFld.EndOfData
            TxtArrStr = TxtFld.ReadFields()

            Do While Not TxtFld.EndOfData

                Try
                    TxtArrStr = TxtFld.ReadFields()
                    Dim r As DataRow
                    r = DalteriaTable.NewRow
                    colNum = 0
                    ' Fields are matched to columns by position: the first field goes to
                    ' CodAdicion, the nineteenth to CodPasaporte.
                    For Each curField As String In TxtArrStr
                        Sline = curField

                        colNum += 1

                        Select Case colNum
                            Case 1
                                r("CodAdicion") = Sline
                            Case 2
                                r("Correlativo") = Sline
                            Case 3
                                r("SecEmpleado") = Sline
                            Case 4
                                r("SSocial") = Sline
                            Case 5
                                r("Cedula") = Sline
                            Case 6
                                r("Apellido") = Sline
                            Case 7
                                r("Nombre") = Sline
                            Case 8
                                r("Sexo") = Sline
                            Case 9
                                r("CodExcepcion") = Sline
                            Case 10
                                r("Departamento") = Sline
                            Case 11
                                r("DiasEnfermedad") = Sline
                            Case 12
                                r("Salario") = Sline
                            Case 13
                                r("ImpuestoRenta") = Sline
                            Case 14
                                r("ClaveIR") = Sline
                            Case 15
                                r("Observaciones") = Sline
                            Case 16
                                r("Error") = Sline
                            Case 17
                                r("Siacap") = Sline
                            Case 18
                                r("NuevaCedula") = Sline
                            Case 19
                                r("CodPasaporte") = Sline
                        End Select
                    Next
                    DalteriaTable.Rows.Add(r)
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    ' The bad line is reported and skipped; nothing is added to the table for it.
                    MsgBox("Linea " & ex.Message)
                End Try

                TxtNextLine += 1
            Loop
        Loop

        ds.Tables.Add(DalteriaTable)

        Return ds
    End Function
    ''' <summary>
    ''' Reads a delimited file into a DataSet table named by the caller. Column naming follows the
    ''' same unique-suffix rule as Convert4, and rows are split on CRLF. Lines without a delimiter,
    ''' such as blank lines, are skipped. A quoted value that was split at one comma is rejoined
    ''' into a single field, and empty fields become "0".
    ''' </summary>
    Shared Function Convert(ByVal File As String, ByVal TableName As String, ByVal delimiter As String) As DataSet
        Dim ds As New DataSet
        Dim rows() As String
        Dim all As String
        Dim reader As StreamReader = New StreamReader(File)
        Dim columns() As String = reader.ReadLine().Split(delimiter.ToCharArray())

        ds.Tables.Add(TableName)

        ' Crea las columnas de la tabla ...
        For Each column As String In columns
            Dim bCreated As Boolean = False
            Dim columnBase As String = column
            Dim suffix As String = ""
            Dim suffixNo As Integer = 0

            ' Trata de crearle un nombre apropiado para que no cause conflicto
            ' de duplicidad de nombres ...
            While bCreated = False
                Dim columnName As String = columnBase & suffix
                columnName = columnName.Replace("#", "")
                columnName = columnName.Replace("'", "")
                columnName = columnName.Replace("&", "")

                If (Not ds.Tables(TableName).Columns.Contains(columnName)) Then
                    ds.Tables(TableName).Columns.Add(columnName)
                    bCreated = True
                Else
                    suffixNo = suffixNo + 1
                    suffix = "_" + suffixNo.ToString()
                End If
            End While
        Next

        ' Lee todas las filas ...
        all = reader.ReadToEnd()
        Dim delimiter1 As String = vbCrLf
        ' Rows are split on the whole CRLF pair.
        rows = all.Split(New String() {delimiter1}, StringSplitOptions.None)
        For Each row As String In rows
            ' Llena de datos el renglon ...
            Dim temp2 As String = """"
            Dim newrow As String() = row.Split(delimiter.ToCharArray())
            Dim iColumnsQty As Integer = ds.Tables(TableName).Columns.Count
            Dim p As Object, iTempPosition As Object = 0
            Dim iCantCommillas As Double = 0
            Dim newVal() As String
            If newrow.Length > 1 Then
                ReDim newVal(iColumnsQty - 1)
                ' Worked example with header A,B,C and row 1,"2,5",3. Splitting gives four pieces:
                ' 1, then 2 and 5 each carrying one quote, then 3. At p = 1 the quoted pair is
                ' joined into 2,5 and written to newVal(1). At p = 2 the state flag moves p on to
                ' 3, so 3 goes to newVal(2), giving 1 | 2,5 | 3. The loop limit is fixed when the
                ' loop starts, so raising iColumnsQty does not extend it.
                For p = 0 To iColumnsQty - 1
                    Dim temp As Integer
                    temp = InStr(1, newrow(p), temp2, CompareMethod.Binary)
                    If (temp > 0) And (iCantCommillas < 1) Then
                        Dim ubication As Integer = temp
                        Dim ubication2 As Integer
                        Dim cadena1 As String = newrow(p)
                        cadena1 = cadena1.Remove(ubication - 1, 1)
                        Dim cadena2 As String = newrow(p + 1)
                        ubication2 = InStr(1, cadena2, temp2, CompareMethod.Binary)
                        cadena2 = cadena2.Remove(ubication2 - 1, 1)
                        Dim cadena3 As String = cadena1 & "," & cadena2
                        Dim currentValue As Integer = p
                        newVal(iTempPosition) = cadena3
                        iTempPosition = currentValue + 1
                        ' A value of 1 after a join tells the next pass that its field is the
                        ' second half, already used.
                        iCantCommillas += 1
                        If iCantCommillas = 2 Then
                            iCantCommillas = 0
                        End If

                    Else
                        If iCantCommillas = 1 Then
                            iTempPosition -= 1
                            p += 1
                            iCantCommillas = 0
                            iColumnsQty += 1
                            ReDim Preserve newrow(iColumnsQty)
                        End If
                        ' Empty fields become "0", as in Convert4.
                        If (String.IsNullOrEmpty(newrow(p))) Then
                            newVal(iTempPosition) = 0
                        Else
                            newVal(iTempPosition) = newrow(p)
                        End If
                    End If
                    iTempPosition += 1
                Next
                ds.Tables(TableName).Rows.Add(newVal)
            End If

        Next

        Return ds
    End Function

End Class
