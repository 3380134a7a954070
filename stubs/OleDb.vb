' Stand-in for OLE DB with the Jet provider (System.Data.OleDb), which Mono does not implement.
' It holds only the members DataAccess calls and hands the work on to SQLite through
' Mono.Data.Sqlite: the Data Source of the connection string is the database file, parameters
' bind by position, and CommandType.StoredProcedure runs the saved query of that name kept in the
' database's table SavedQueries (Name, SQL).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Public Value As Object

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
        End Sub
    End Class

    Public Class OleDbConnection
        Private ReadOnly dataSource As String
        Private ReadOnly sqlite As SqliteConnection
        Friend reader As OleDbDataReader

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            dataSource = CStr(builder("Data Source")).Replace("\", IO.Path.DirectorySeparatorChar)
            sqlite = New SqliteConnection("Data Source=" & dataSource)
        End Sub

        Friend ReadOnly Property Connection() As SqliteConnection
            Get
                Return sqlite
            End Get
        End Property

        Public Sub Open()
            If sqlite.State = ConnectionState.Open Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            If Not IO.File.Exists(dataSource) Then
                Throw New IO.FileNotFoundException("Could not find file '" & dataSource & "'.", dataSource)
            End If
            sqlite.Open()
        End Sub

        Public Sub Close()
            If reader IsNot Nothing Then reader.Close()
            reader = Nothing
            sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        Public CommandType As CommandType = CommandType.Text
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New List(Of OleDbParameter)

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Builds the SQLite command: a saved query's text is looked up by name, and each
        ''' parameter marker in the text takes the parameter at its position.
        ''' </summary>
        Private Function Build() As SqliteCommand
            Dim cmd As SqliteCommand = Connection.Connection.CreateCommand()
            cmd.CommandText = If(CommandType = CommandType.StoredProcedure, SavedQuery(), CommandText)
            Dim markers As MatchCollection = Regex.Matches(cmd.CommandText, "@\w+")
            For i As Integer = 0 To markers.Count - 1
                cmd.Parameters.AddWithValue(markers(i).Value, Parameters(i).Value)
            Next
            Return cmd
        End Function

        Private Function SavedQuery() As String
            Using lookup As SqliteCommand = Connection.Connection.CreateCommand()
                lookup.CommandText = "SELECT SQL FROM SavedQueries WHERE Name = @Name"
                lookup.Parameters.AddWithValue("@Name", CommandText)
                Dim saved As Object = lookup.ExecuteScalar()
                If saved Is Nothing Then
                    Throw New InvalidOperationException("The Microsoft Jet database engine cannot find the input table or query '" & CommandText & "'.")
                End If
                Return CStr(saved)
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Build().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Connection.reader = New OleDbDataReader(Build().ExecuteReader())
            Return Connection.reader
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        ''' <summary>
        ''' One row a result column, with its ColumnName and DataType.
        ''' </summary>
        Public Function GetSchemaTable() As DataTable
            Dim schema As New DataTable("SchemaTable")
            schema.Columns.Add("ColumnName", GetType(String))
            schema.Columns.Add("DataType", GetType(Type))
            For i As Integer = 0 To reader.FieldCount - 1
                schema.Rows.Add(reader.GetName(i), reader.GetFieldType(i))
            Next
            Return schema
        End Function

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return reader.FieldCount
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return reader.GetValue(ordinal)
        End Function

        Friend Sub Close()
            reader.Close()
        End Sub
    End Class
End Namespace
