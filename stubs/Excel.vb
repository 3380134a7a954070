' Stand-in for Excel and its interop types (Microsoft.Office.Interop.Excel), which can't be had
' here. It holds only the members Form2 and PruebasAccess call, early-bound and late-bound.
' A new workbook holds one sheet named Hoja1, and a workbook opened from a file one sheet named
' Sheet1. SaveAs writes the cells as tab-separated text, a line a row; Open reads such a file;
' Close on a changed workbook saves it to its file.
Imports System.Globalization

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlSaveAsAccessMode
        xlExclusive = 3
    End Enum

    Public Class Application
        Public Visible As Boolean
        Public DisplayAlerts As Boolean = True
        Public SheetsInNewWorkbook As Integer = 1
        Private ReadOnly books As New Workbooks()

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return books
            End Get
        End Property

        Public ReadOnly Property Application() As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
            Get
                Return books.Active.Sheets(Index)
            End Get
        End Property

        Public Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                Return books.Active.ActiveSheet.Cells(RowIndex, ColumnIndex)
            End Get
            Set(ByVal value As Object)
                books.Active.ActiveSheet.Cells(RowIndex, ColumnIndex) = value
            End Set
        End Property

        Public ReadOnly Property ActiveCell() As Range
            Get
                ' Always cell (1,1) of the active sheet in this stub, unlike Excel, where
                ' ActiveCell follows the current selection.
                Return books.Active.ActiveSheet.Cells(1, 1)
            End Get
        End Property

        ''' <summary>
        ''' Does nothing in this stub, unlike Excel, where Quit closes the application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    <Global.System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly books As New List(Of Workbook)
        Friend Active As Workbook

        Friend Sub New()
        End Sub

        Public Function Add() As Workbook
            ' Makes one sheet whatever SheetsInNewWorkbook holds, unlike Excel, which makes that
            ' many sheets in a new workbook.
            Active = New Workbook("Hoja1", Nothing)
            books.Add(Active)
            Return Active
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Active = New Workbook("Sheet1", Filename)
            Dim row As Integer = 0
            For Each line As String In IO.File.ReadAllLines(Filename)
                row += 1
                Dim fields() As String = line.Split(ControlChars.Tab)
                For column As Integer = 1 To fields.Length
                    Dim number As Double
                    If Double.TryParse(fields(column - 1), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                        Active.ActiveSheet.Cells(row, column) = number
                    ElseIf fields(column - 1) <> "" Then
                        Active.ActiveSheet.Cells(row, column) = fields(column - 1)
                    End If
                Next
            Next
            Active.Saved = True
            books.Add(Active)
            Return Active
        End Function

        Public Sub Close()
            For Each book As Workbook In books
                book.Close()
            Next
            books.Clear()
        End Sub
    End Class

    Public Class _Workbook
        Friend FullName As String
        Friend Saved As Boolean = True
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheetName As String, ByVal fullName As String)
            Me.FullName = fullName
            sheet = New Worksheet(Me)
            sheet.Name = sheetName
        End Sub

        Public ReadOnly Property Sheets() As Sheets
            Get
                Return New Sheets(sheet)
            End Get
        End Property

        Public ReadOnly Property ActiveSheet() As Worksheet
            Get
                Return sheet
            End Get
        End Property

        ''' <summary>
        ''' FileFormat, Password and the other options are ignored in this stub, while Excel honours
        ''' them when it saves.
        ''' </summary>
        Public Sub SaveAs(ByVal Filename As String, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlExclusive)
            IO.File.WriteAllLines(Filename, sheet.Lines())
            FullName = Filename
            Saved = True
        End Sub

        Public Sub Close()
            If Not Saved AndAlso FullName IsNot Nothing Then SaveAs(FullName)
        End Sub
    End Class

    Public Class Workbook
        Inherits _Workbook

        Friend Sub New(ByVal sheetName As String, ByVal fullName As String)
            MyBase.New(sheetName, fullName)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            Me.sheet = sheet
        End Sub

        ''' <summary>
        ''' The one sheet, by its name or by the index 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String AndAlso String.Equals(Index, sheet.Name, StringComparison.OrdinalIgnoreCase) OrElse Not TypeOf Index Is String AndAlso CInt(Index) = 1 Then
                    Return sheet
                End If
                Throw New Global.System.Runtime.InteropServices.COMException("Subscript out of range")
            End Get
        End Property
    End Class

    Public Class _Worksheet
        Public Name As String
        Private ReadOnly book As _Workbook
        Private ReadOnly values As New Dictionary(Of Point, Object)

        Friend Sub New(ByVal book As _Workbook)
            Me.book = book
        End Sub

        Public Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                Return New Range(Me, New Point(CInt(ColumnIndex), CInt(RowIndex)))
            End Get
            Set(ByVal value As Object)
                Me.Value(New Point(CInt(ColumnIndex), CInt(RowIndex))) = value
            End Set
        End Property

        Friend Property Value(ByVal cell As Point) As Object
            Get
                Dim found As Object = Nothing
                values.TryGetValue(cell, found)
                Return found
            End Get
            Set(ByVal value As Object)
                values(cell) = value
                book.Saved = False
            End Set
        End Property

        ''' <summary>
        ''' Empty in this stub, unlike Excel, where Select makes the sheet the active one.
        ''' </summary>
        Public Sub [Select]()
        End Sub

        Public Sub SaveAs(ByVal Filename As String)
            book.SaveAs(Filename)
        End Sub

        ''' <summary>
        ''' The cells as text, a line a row and a tab between columns, up to the last cell used.
        ''' </summary>
        Friend Function Lines() As List(Of String)
            Dim result As New List(Of String)
            For Each cell As Point In values.Keys
                While result.Count < cell.Y
                    result.Add("")
                End While
            Next
            For row As Integer = 1 To result.Count
                Dim fields As New List(Of String)
                For Each cell As Point In values.Keys
                    If cell.Y = row Then
                        While fields.Count < cell.X
                            fields.Add("")
                        End While
                        fields(cell.X - 1) = Convert.ToString(values(cell), CultureInfo.InvariantCulture)
                    End If
                Next
                result(row - 1) = String.Join(ControlChars.Tab, fields)
            Next
            Return result
        End Function
    End Class

    Public Class Worksheet
        Inherits _Worksheet

        Friend Sub New(ByVal book As _Workbook)
            MyBase.New(book)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly sheet As _Worksheet
        Private ReadOnly cell As Point

        Friend Sub New(ByVal sheet As _Worksheet, ByVal cell As Point)
            Me.sheet = sheet
            Me.cell = cell
        End Sub

        Public Property Value() As Object
            Get
                Return sheet.Value(cell)
            End Get
            Set(ByVal value As Object)
                sheet.Value(cell) = value
            End Set
        End Property

        Public ReadOnly Property EntireRow() As Range
            Get
                ' Returns the same single cell in this stub, unlike Excel, whose EntireRow spans
                ' the whole row.
                Return Me
            End Get
        End Property

        Public ReadOnly Property Font() As Font
            Get
                ' A new Font on each call, so setting Bold changes nothing in this stub, unlike
                ' Excel, where it bolds the range.
                Return New Font()
            End Get
        End Property

        Public ReadOnly Property Worksheet() As _Worksheet
            Get
                Return sheet
            End Get
        End Property
    End Class

    Public Class Font
        Public Bold As Object
    End Class
End Namespace
