' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which exists only on Windows. Compiled
' into the program only on a non-Windows build, where these classes win over System.Data's. The work
' goes to Mono.Data.Sqlite, on the SQLite file that the connection string's Data Source names.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim zdroj As Object = Nothing
            Call New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}.TryGetValue("Data Source", zdroj)
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & CStr(zdroj))
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteCommand

        ''' <summary>
        ''' OleDb binds parameters by position: each @name only marks a place, and becomes a "?".
        ''' </summary>
        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Sqlite = New Mono.Data.Sqlite.SqliteCommand(Text.RegularExpressions.Regex.Replace(sql, "@\w+", "?"), connection.Sqlite)
        End Sub

        Public ReadOnly Property Parameters As Mono.Data.Sqlite.SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Sqlite.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Sqlite As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
            Sqlite = reader
        End Sub

        Public Function Read() As Boolean
            Return Sqlite.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Sqlite(name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Sqlite As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal command As OleDbCommand)
            Sqlite = New Mono.Data.Sqlite.SqliteDataAdapter(command.Sqlite)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function
    End Class

End Namespace
