Imports System.Data.SqlServerCe

''' <summary>
''' Lists the tables of the local database and, for the chosen table, its columns and the next id
''' of its first column (the key of every table).
''' </summary>
Public Class frmGetColID
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmGetColID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = PC.Hospital_Name & " - Get Table ID"
        MCP_CE.Fill_Combo_Single_Item(cmbTable, "TABLE_NAME", "INFORMATION_SCHEMA.TABLES", "", Connnayan_hospital)
    End Sub

    Private Sub cmbTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTable.SelectedIndexChanged
        txtNextID.Text = ""
        lvColumns.Items.Clear()
        If cmbTable.Text = "" Then Exit Sub
        MCP_CE.Fill_ListView("Select COLUMN_NAME as [Column Name], DATA_TYPE as [Data Type], ORDINAL_POSITION as [Position] from INFORMATION_SCHEMA.COLUMNS where TABLE_NAME = '" & cmbTable.Text.Replace("'", "''") & "' order by ORDINAL_POSITION", "Column Name", lvColumns, Connnayan_hospital)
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
