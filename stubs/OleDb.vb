' Stand-in for the OLE DB provider (System.Data.OleDb), which Mono leaves unimplemented, and for the
' Access engine that the program's connection string names, which can't be had here.
' It hands the work on to SQLite through Mono.Data.Sqlite: the connection string's Data Source names
' the database file, made from the program's schema db.sql when it does not exist yet, and the "?"
' parameters bind by position, as they do in OLE DB.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly File As String

        Public Sub New(ByVal connectionString As String)
            Dim settings As New Common.DbConnectionStringBuilder()
            settings.ConnectionString = connectionString
            File = CStr(settings("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & File)
        End Sub

        Public Sub Open()
            Dim isNew As Boolean = Not IO.File.Exists(File)
            Sqlite.Open()
            If isNew Then
                Dim schema As String = IO.Path.Combine(Application.StartupPath, "db.sql")
                Using create As New SqliteCommand(IO.File.ReadAllText(schema), Sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Sqlite As New SqliteCommand()
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType
        Public Property CommandText As String

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Sqlite.Connection = Connection.Sqlite
            Sqlite.CommandType = CommandType
            Sqlite.CommandText = CommandText
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Connection As OleDbConnection
        Private ReadOnly Sqlite As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Connection = selectConnection
            Sqlite = New SqliteDataAdapter(selectCommandText, selectConnection.Sqlite)
        End Sub

        ' Like OLE DB's, Fill opens the closed connection for the read and closes it again.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Connection.Open()
            Try
                Return Sqlite.Fill(dataSet, srcTable)
            Finally
                Connection.Close()
            End Try
        End Function
    End Class
End Namespace
