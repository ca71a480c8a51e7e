' Stands in for Microsoft SQL Server Compact's System.Data.SqlServerCe (SqlCeCommand,
' SqlCeParameterCollection, SqlCeDataAdapter); statements run in SQLite through Mono.Data.Sqlite
' after CeSql.Translate.
Imports Mono.Data.Sqlite

Public Class SqlCeCommand
    Implements IDisposable

    Public Property CommandText As String
    Public Property Connection As SqlCeConnection
    Public ReadOnly Property Parameters As New SqlCeParameterCollection

    Public Sub New()
    End Sub

    Public Sub New(commandText As String, connection As SqlCeConnection)
        Me.CommandText = commandText
        Me.Connection = connection
    End Sub

    Public Function ExecuteNonQuery() As Integer
        Using cmd = ToSqlite()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first column of the first row; Nothing when there is no row.</summary>
    Public Function ExecuteScalar() As Object
        Using cmd = ToSqlite(), reader = cmd.ExecuteReader()
            If Not reader.Read() Then Return Nothing
            Dim value = CeSql.ReadValue(reader, 0)
            ' SQL Server Compact gives Count(*) and int values as Int32.
            If TypeOf value Is Long AndAlso value >= Integer.MinValue AndAlso value <= Integer.MaxValue Then Return CInt(value)
            Return value
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

    Friend Function ToSqlite() As SqliteCommand
        Dim cmd As New SqliteCommand(CeSql.Translate(CommandText), Connection.Sqlite)
        For Each p In Parameters.Values
            cmd.Parameters.AddWithValue(p.Key, p.Value)
        Next
        Return cmd
    End Function

End Class

Public Class SqlCeParameterCollection

    Friend ReadOnly Values As New List(Of KeyValuePair(Of String, Object))

    ''' <summary>Binds value (String, number, Date, DBNull, Nothing) to @name.</summary>
    Public Sub AddWithValue(parameterName As String, value As Object)
        Values.Add(New KeyValuePair(Of String, Object)(parameterName, value))
    End Sub

End Class

Public Class SqlCeDataAdapter

    Public Property SelectCommand As SqlCeCommand

    Public Sub New()
    End Sub

    Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
        SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
    End Sub

    ''' <summary>Fills the DataTable "Table" of the DataSet.</summary>
    Public Function Fill(dataSet As DataSet) As Integer
        Return Fill(If(dataSet.Tables("Table"), dataSet.Tables.Add("Table")))
    End Function

    ''' <summary>Adds the rows of SelectCommand, opening and again closing a closed connection.</summary>
    Public Function Fill(dataTable As DataTable) As Integer
        Dim conn = SelectCommand.Connection
        Dim wasClosed = conn.State = ConnectionState.Closed
        If wasClosed Then conn.Open()
        Try
            Using cmd = SelectCommand.ToSqlite(), reader = cmd.ExecuteReader()
                Return CeSql.Fill(dataTable, reader)
            End Using
        Finally
            If wasClosed Then conn.Close()
        End Try
    End Function

End Class
