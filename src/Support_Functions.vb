Imports MySql.Data.MySqlClient
Imports System.Data.SqlServerCe
''' <summary>
''' Helpers over a SQL Server Compact connection. Each one opens the connection it is given only if
''' it is closed and closes it when done, so callers can pass the shared `cn` without managing its
''' state.
''' </summary>
Public Class MCP_CE

    ''' <summary>
    ''' On any error, returns the table as far as it was filled (usually empty) and shows nothing.
    ''' Finally closes the connection even if the caller had it open before the call.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal query As String, ByVal con As SqlCeConnection) As DataTable

        Dim dataTable As New DataTable
        Try

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim da As SqlCeDataAdapter
            Dim cmd As New SqlCeCommand
            cmd.CommandText = query
            da = New SqlCeDataAdapter
            cmd.Connection = con
            da.SelectCommand = cmd
            da.Fill(dataTable)

            Return dataTable

        Catch ex As Exception
            Return dataTable
        Finally
            con.Close()
        End Try

    End Function

    ''' <summary>
    ''' Condition is pasted directly after the table name, so it must start with a space and a
    ''' keyword such as " where ...". Top 1 in descending order reads the largest value: a maximum
    ''' of 41 returns 42. On an empty table ExecuteScalar returns Nothing, which converts to 0, so
    ''' the result is 1. After an error the function shows a message and returns 0.
    ''' </summary>
    Public Shared Function GetMaxIDPlus1(Column_Name As String, Table_Name As String, myconnection As SqlCeConnection, Optional Condition As String = Nothing) As Integer
        Dim id As Integer

        Try


            Dim my_Command As New SqlCeCommand("Select Top 1 " & Column_Name & " from " & Table_Name & Condition & " order by " & Column_Name & " Desc", myconnection)

            If myconnection.State = ConnectionState.Closed Then myconnection.Open()
            id = my_Command.ExecuteScalar

            Return id + 1
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the quantity for the given unit id. An id with no row yields Nothing, which converts
    ''' to 0; an error also leaves 0 after the message.
    ''' </summary>
    Public Shared Function Qty_Per_Unit(id As Integer, myconnection As SqlCeConnection) As Integer
        Dim Qty As Integer

        Try


            Dim my_Command As New SqlCeCommand("Select quantity_per_unit from m_medicine_unit where id = " & id & "", myconnection)

            If myconnection.State = ConnectionState.Closed Then myconnection.Open()
            Qty = my_Command.ExecuteScalar

            Return Qty
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the first row's value as a string, with NULL turned into an empty string by
    ''' COALESCE. Condition is appended right after the table name. No matching row, or any query
    ''' error swallowed by GetDataTable, gives "".
    ''' </summary>
    Public Shared Function Get_Field_Values(ByVal Field_Name As String, ByVal Table_Name As String, ByVal Condition As String, myconnection As SqlCeConnection) As String

        Dim sqlQuery As New System.Text.StringBuilder
        sqlQuery.AppendLine("SELECT COALESCE([" & Field_Name & "], '') as result from " & Table_Name & Condition)
        Dim Ds As New DataTable
        Ds = GetDataTable(sqlQuery.ToString, myconnection)

        If Ds.Rows.Count > 0 Then
            Return Ds.Rows(0).Item(0)
        Else
            Return ""
        End If

    End Function


    ''' <summary>
    ''' Counts the rows matching Condition and adds one: 7 rows gives 8. After an error it shows a
    ''' message and returns 0.
    ''' </summary>
    Public Shared Function GetCountPlus1(Table_Name As String, Condition As String, myconnection As SqlCeConnection) As Integer
        Dim id As Integer

        Try


            Dim my_Command As New SqlCeCommand("Select Count(*) from " & Table_Name & Condition & "", myconnection)

            If myconnection.State = ConnectionState.Closed Then myconnection.Open()
            id = my_Command.ExecuteScalar

            Return id + 1
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Condition follows the id comparison inside the WHERE clause, so it must begin with something
    ''' like " and ...". Because GetDataTable swallows errors, a failing query also comes back as
    ''' False.
    ''' </summary>
    Public Shared Function Check_Record_Exist(ByVal Identity_Column_Name As String, ByVal Identity_Field_Vale As Integer, ByVal Table_Name As String, ByVal myconnection As SqlCeConnection, Optional Condition As String = Nothing) As Boolean
        Dim dt_m_item As DataTable
        Try
            dt_m_item = New DataTable
            dt_m_item = GetDataTable("Select * from " & Table_Name & " where [" & Identity_Column_Name & "] = " & Identity_Field_Vale & Condition & " order by [" & Identity_Column_Name & "] Desc", myconnection)
            If dt_m_item.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Binds the combo to a dictionary of value-to-text pairs, headed by a blank entry under key
    ''' "-1". Resetting DataSource first drops any earlier binding. If two rows share a value, the
    ''' indexer assignment lets the later text overwrite the earlier one instead of throwing.
    ''' </summary>
    Public Shared Sub Fill_Combo(ByVal Combobox_Name As ComboBox, ByVal ValueField As String, ByVal TextField As String, ByVal table As String, ByVal Condition As String, myconnection As SqlCeConnection)
        Try
            Dim da As New SqlCeDataAdapter("Select Distinct [" & ValueField & "],[" & TextField & "] from " & table & Condition & " order by [" & ValueField & "]", myconnection)
            If myconnection.State = ConnectionState.Closed Then myconnection.Open()

            Dim ds As New DataSet
            da.Fill(ds)
            Combobox_Name.DataSource = Nothing

            Dim ValueMember As String
            Dim TextMember As String
            Dim Combo_Temp As New Dictionary(Of String, String)
            Combo_Temp.Add(-1, "")
            For i = 0 To (ds.Tables(0).Rows.Count - 1)
                ValueMember = ds.Tables(0).Rows(i).Item(ValueField)
                TextMember = ds.Tables(0).Rows(i).Item(TextField).ToString
                Combo_Temp(ValueMember) = TextMember
            Next
            Combobox_Name.DataSource = New BindingSource(Combo_Temp, Nothing)
            ' "Value" and "Key" are the property names of each dictionary entry, as exposed
            ' through the BindingSource.
            Combobox_Name.DisplayMember = "Value"
            Combobox_Name.ValueMember = "Key"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo's Items directly, with a blank first entry followed by the distinct values
    ''' in sorted order. Any earlier data binding is removed so that Items can be edited.
    ''' </summary>
    Public Shared Sub Fill_Combo_Single_Item(ByVal Combobox_Name As ComboBox, ByVal ValueField As String, ByVal table As String, ByVal Condition As String, myconnection As SqlCeConnection)
        Try
            Dim da As New SqlCeDataAdapter("Select Distinct [" & ValueField & "] from " & table & Condition & " order by [" & ValueField & "]", myconnection)
            If myconnection.State = ConnectionState.Closed Then myconnection.Open()

            Dim ds As New DataSet
            da.Fill(ds)
            Combobox_Name.Items.Clear()
            Combobox_Name.DataSource = Nothing

            Combobox_Name.Items.Add("")

            Dim text_field As String
            For i = 0 To (ds.Tables(0).Rows.Count - 1)
                text_field = ds.Tables(0).Rows(i).Item(ValueField)
                Combobox_Name.Items.Add(ds.Tables(0).Rows(i).Item(ValueField))
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs a statement that returns no rows. Nothing is caught here, so callers must handle
    ''' exceptions themselves.
    ''' </summary>
    Public Shared Sub ExcuteQuery(SQL As String, myconnection As SqlCeConnection)
        Dim cmd As New SqlCeCommand(SQL, myconnection)
        If myconnection.State = ConnectionState.Closed Then myconnection.Open()
        cmd.ExecuteNonQuery()
        If myconnection.State = ConnectionState.Open Then myconnection.Close()
    End Sub

    ''' <summary>
    ''' Builds a details view with one header per result column. Each row's first cell comes from
    ''' Identity_Column_Name and its subitems from column index 1 onward, so the SQL should list the
    ''' identity column first or it will be shown twice.
    ''' </summary>
    Public Shared Sub Fill_ListView(SQL As String, Identity_Column_Name As String, ByVal ListView_Name As ListView, con As SqlCeConnection)
        Try

            Dim dt As New DataTable
            dt = GetDataTable(SQL, con)

            ListView_Name.View = View.Details
            ListView_Name.GridLines = True
            ListView_Name.Columns.Clear()
            ListView_Name.Items.Clear()

            For Each column As DataColumn In dt.Columns
                ListView_Name.Columns.Add(column.ToString())
            Next
            Dim lvItem As ListViewItem
            For r As Integer = 0 To dt.Rows.Count - 1
                Dim RowData As DataRow = dt.Rows(r)
                lvItem = New ListViewItem(RowData.Item(Identity_Column_Name).ToString())
                For c As Integer = 1 To dt.Columns.Count - 1
                    lvItem.SubItems.Add(RowData(dt.Columns(c).ColumnName).ToString())
                Next
                ListView_Name.Items.Add(lvItem)
            Next


            ' Walking backwards keeps the indexes of the headers not yet visited stable while
            ' "Sync" headers are removed. Only the headers are removed; the row subitems stay in
            ' place.
            For l As Integer = ListView_Name.Columns.Count - 1 To 0 Step -1
                If ListView_Name.Columns(l).Text = "Sync" Then
                    ListView_Name.Columns.RemoveAt(l)
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class

''' <summary>
''' MySQL counterpart of MCP_CE.GetDataTable: it returns an empty or partly filled table on error
''' and always closes the connection.
''' </summary>
Public Class MCP_MySQL

    Public Shared Function GetDataTable(ByVal query As String, ByVal con As MySqlConnection) As DataTable

        Dim dataTable As New DataTable
        Try

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim da As MySqlDataAdapter
            Dim cmd As New MySqlCommand
            cmd.CommandText = query
            da = New MySqlDataAdapter
            cmd.Connection = con
            da.SelectCommand = cmd
            da.Fill(dataTable)

            Return dataTable

        Catch ex As Exception
            Return dataTable
        Finally
            con.Close()
        End Try

    End Function

End Class
