' Stand-in for Access and its interop types (Microsoft.Office.Interop.Access), which can't be had
' here. It holds only the members PruebasAccess calls: CompactRepair copies the source database
' to the destination, and fails where Access fails (a missing source, an existing destination).
Namespace Global.Microsoft.Office.Interop.Access

    <Global.System.Runtime.InteropServices.ProgId("Access.Application")>
    Public Class ApplicationClass
        Public Visible As Boolean

        Public Function CompactRepair(ByVal SourceFile As String, ByVal DestinationFile As String, Optional ByVal LogFile As Boolean = False) As Boolean
            IO.File.Copy(SourceFile, DestinationFile, False)
            Return True
        End Function
    End Class
End Namespace
