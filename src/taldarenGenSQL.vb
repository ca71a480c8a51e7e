' Builds parameterised INSERT text from a DataTable's columns, binds a DataRow's values to it as
' MySqlParameters, and runs it on a MySqlConnection. CreateInsertCommand drops the first column,
' gets the SQL from BuildInsertSQL and adds parameters through InsertParameter. InsertDataRow then
' executes the command and returns the new id. Placeholders and parameter names both come from
' column names, so the two stay in step.
Imports System.Text
Imports MySql.Data.MySqlClient


Public Class taldarenGenSQL

    ''' <summary>
    ''' Joins column names in table order with ", ", so columns a, b, c give "a, b, c", and a table
    ''' with no columns gives an empty string.
    ''' </summary>
    Public Shared Function BuildAllFieldsSQL(ByVal table As DataTable) As String
        Dim fields As String = ""
        For Each column As DataColumn In table.Columns
            If fields.Length > 0 Then fields += ", "
            fields += column.ColumnName
        Next
        Return fields
    End Function


    Public Shared Function BuildInsertSQL(ByVal table As DataTable) As String
        Dim sql As New StringBuilder("INSERT INTO " + table.TableName + " (")
        Dim sqlValues As New StringBuilder("VALUES (")
        Dim first As Boolean = True
        Dim identitySpec As Boolean = False
        Dim identityType As String = Nothing
        For Each column As DataColumn In table.Columns
            If column.AutoIncrement Then
                ' note that this only supports SINGLE auto-increment columns
                ' in a table.
                identitySpec = True
                ' Any type not listed, including Int32, falls to int, and if several columns are
                ' auto-increment the last one's type is used.
                Select Case column.DataType.Name
                    Case "Int16"
                        identityType = "smallint"
                    Case "SByte"
                        identityType = "tinyint"
                    Case "Int64"
                        identityType = "bigint"
                    Case "Decimal"
                        identityType = "decimal"
                    Case Else
                        identityType = "int"
                End Select
            Else
                If first Then
                    first = False
                Else
                    sql.Append(", ")
                    sqlValues.Append(", ")
                End If
                sql.Append(column.ColumnName)
                sqlValues.Append("@")
                sqlValues.Append(column.ColumnName)
            End If
        Next
        sql.Append(") ")
        sql.Append(sqlValues.ToString())
        sql.Append(")")
        If identitySpec Then
            sql.Append("; SELECT CAST(scope_identity() AS ")
            sql.Append(identityType)
            sql.Append(")")
        End If
        Return sql.ToString()
    End Function

    Public Shared Sub InsertParameter(ByVal command As MySqlCommand, ByVal parameterName _
         As String, ByVal sourceColumn As String, ByVal value As Object)
        Dim param As New MySqlParameter(parameterName, value)
        param.Direction = ParameterDirection.Input
        param.ParameterName = parameterName
        param.SourceColumn = sourceColumn
        param.SourceVersion = DataRowVersion.Current
        command.Parameters.Add(param)
    End Sub

    Public Shared Function CreateInsertCommand(ByVal row As DataRow) As MySqlCommand
        ' A copy of the row's table without its first column (the local id), so the row's own
        ' table keeps all its columns for the next row.
        Dim table As DataTable = row.Table.Clone()
        table.Columns.RemoveAt(0)

        Dim command As New MySqlCommand(BuildInsertSQL(table))
        command.CommandType = CommandType.Text
        For Each column As DataColumn In table.Columns
            ' This skip matches BuildInsertSQL, so each placeholder gets one parameter, and values
            ' are read from the original row by name because the clone keeps the names.
            If Not column.AutoIncrement Then
                Dim paramName As String = "@" + column.ColumnName
                InsertParameter(command, paramName, column.ColumnName, row(column.ColumnName))
            End If
        Next column
        Return command
    End Function

    Public Shared Function InsertDataRow(ByVal row As DataRow, ByVal connection As MySqlConnection) As Object
        Try
            Dim insertCmd As MySqlCommand = CreateInsertCommand(row)
            insertCmd.Connection = connection
            insertCmd.CommandType = CommandType.Text
            ' The connection is opened only when Closed and is left open afterward.
            If connection.State = ConnectionState.Closed Then connection.Open()
            insertCmd.ExecuteScalar()
            ' The id comes from LastInsertedId, not the scalar result, and CInt narrows it to
            ' Integer.
            Dim masterId As Integer = CInt(insertCmd.LastInsertedId)
            Return masterId
        Catch ex As Exception
            ' On any failure the message is shown and the function returns Nothing, which callers
            ' must check for.
            MsgBox(ex.Message)
        End Try
        Return Nothing
    End Function

End Class
