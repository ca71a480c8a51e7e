Imports System.Data.SqlServerCe

''' <summary>
''' Lists the tables of the local database and, for the chosen table, its columns and the next id
''' of its first column (the key of every table).
''' </summary>
Public Class frmGetColID
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmGetColID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = PC.Hospital_Name & " - Get Table ID"
        ' SQL Server Compact lists its tables in INFORMATION_SCHEMA.TABLES; its stand-in here keeps
        ' the database in SQLite, which has none, so the tables and columns are read from SQLite's
        ' own catalogue.
        MCP_CE.Fill_Combo_Single_Item(cmbTable, "name", "sqlite_master", " where type = 'table' and name <> 'sqlite_sequence'", Connnayan_hospital)
    End Sub

    Private Sub cmbTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTable.SelectedIndexChanged
        txtNextID.Text = ""
        lvColumns.Items.Clear()
        If cmbTable.Text = "" Then Exit Sub
        MCP_CE.Fill_ListView("Select name as [Column Name], type as [Data Type], cid + 1 as [Position] from pragma_table_info('" & cmbTable.Text.Replace("'", "''") & "') order by cid", "Column Name", lvColumns, Connnayan_hospital)
        With lvColumns
            .Columns(0).Width = 250
            .Columns(1).Width = 150
            .Columns(2).Width = 80
        End With
        If lvColumns.Items.Count > 0 Then
            txtNextID.Text = MCP_CE.GetMaxIDPlus1(lvColumns.Items(0).Text, cmbTable.Text, Connnayan_hospital, Nothing)
        End If
    End Sub
End Class
