' Stands in for Microsoft SQL Server Compact's System.Data.SqlServerCe (SqlCeConnection, SqlCeEngine);
' the database is an SQLite file opened through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Public Class SqlCeConnection
    Implements IDisposable

    Friend ReadOnly Sqlite As SqliteConnection

    Public Sub New(connectionString As String)
        ' The file must exist, as with SQL Server Compact; SqlCeEngine.CreateDatabase makes it.
        Sqlite = New SqliteConnection("Data Source=" & CeSql.FileOf(connectionString) & ";Version=3;FailIfMissing=True")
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

    Public Sub Dispose() Implements IDisposable.Dispose
        Sqlite.Dispose()
    End Sub

End Class

Public Class SqlCeEngine
    Implements IDisposable

    Private ReadOnly File As String

    Public Sub New(connectionString As String)
        File = CeSql.FileOf(connectionString)
    End Sub

    ''' <summary>Makes an empty database file; its folder must exist.</summary>
    Public Sub CreateDatabase()
        If IO.File.Exists(File) Then Throw New IO.IOException("The database file already exists. [ File name = " & File & " ]")
        SqliteConnection.CreateFile(File)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
