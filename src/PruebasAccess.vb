Imports System.Configuration.ApplicationSettingsBase
Imports System.Resources.ResourceReader
Imports System.Data.OleDb
Imports System
Imports System.Windows.Forms

Imports Excel = Microsoft.Office.Interop.Excel
Imports Access = Microsoft.Office.Interop.Access

Public Class PruebasAccess

    Public Sub ImportTxtFile()

        Dim AccessApp As Access.ApplicationClass

        AccessApp = CreateObject("Access.Application")
        AccessApp.Visible = True
        ' Compacts into the second path and leaves the first file as the source.
        AccessApp.CompactRepair("C:\MDB2013\temp.mdb", "C:\MDB2013\temp2.mdb")

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call ImportTxtFile()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim oExcel As Excel.Application
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        Dim oRange As Excel.Range

        Dim Average As Double
        Dim dblCVal As Double
        Dim dblFVal As Double
        Dim InpVal As Double
        Dim RowX As Int32
        Dim Count As Int32 = 0

        'Start Excel and get Application object.

        oExcel = New Excel.Application

        oExcel.Visible = True
        oBook = oExcel.Workbooks.Open("C:\Book1.xls")

        oSheet = oBook.Sheets.Item("Sheet1")
        InpVal = 0
        RowX = 1

        ' Writes 11 rows, from 0 to 50 Celsius in steps of 5.
        For Count = 0 To 10
            ' Celsius to Fahrenheit; for example, 50 becomes 50*1.8+32 = 122.
            dblFVal = InpVal * 1.8 + 32
            oSheet.Cells(RowX, 1) = InpVal
            oSheet.Cells(RowX, 2) = dblFVal
            RowX = RowX + 1
            InpVal = InpVal + 5
        Next

        InpVal = 0
        ' Starts at 0 because the loop increments before reading, so the first cell read is row 1.
        RowX = 0
        Count = 0


        For Count = 0 To 10
            RowX = RowX + 1

            'create a reference to the corresponding cell in Column A
            oRange = oSheet.Cells(RowX, 1)

            'take the value from column A and place it in our access var
            dblCVal = oRange.Value()
            InpVal = InpVal + dblCVal
            oRange = Nothing

        Next

        ' RowX is 11 after the loop, so this averages the Celsius column: (0+5+…+50)/11 = 275/11 =
        ' 25.
        Average = InpVal / RowX

        ' Rows 12 and 13 stay blank between the table and the result.
        oSheet.Cells(14, 1) = "Average C"
        oSheet.Cells(15, 1) = Average


        'Close the workbook.
        oBook.Close()

        'Quit Excel and get close.

        oExcel.Quit()

        'Clean up variables.
        'Clear the Excel application workspace when you are finished. Set all 
        'Application variables to Nothing to release Excel from memory before 
        'you exit your code.  
        oSheet = Nothing
        oBook = Nothing
        oExcel = Nothing

        'The GC.Collect statement is required to release all variables from memory 
        '(this is required to properly release the Excel object). 
        GC.Collect()

    End Sub

End Class
