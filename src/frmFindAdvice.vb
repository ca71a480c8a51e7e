Imports System.Data.SqlServerCe
''' <summary>
''' Opened by frmDoctorOT_02's Find Advice button: lists m_advice_list and hands the picked line
''' to frmDoctorOT_02's advice list.
''' </summary>
Public Class frmFindAdvice
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmFindAdvice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    ''' <summary>
    ''' The advice lines that contain the typed text.
    ''' </summary>
    Sub Refresh_LV()
        ' Quotes in the search text are doubled, so Don't becomes '%Don''t%'. Empty text gives
        ' '%%', which lists all lines. A typed % or _ acts as a LIKE wildcard.
        MCP_CE.Fill_ListView(STRSQL.m_advice_list(" where a.advice_list Like '%" & Replace(txtSearch.Text, "'", "''") & "%' order by a.advice_list"), "Record ID", lvAdviceList, Connnayan_hospital)
        With lvAdviceList
            ' The id column is hidden with width 0. Only the text in SubItems(1) is handed on.
            .Columns(0).Width = 0
            .Columns(1).Width = 390
        End With
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' The list is re-queried on every keystroke.
        Refresh_LV()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' With nothing picked, the click does nothing and the form stays open.
        If lvAdviceList.SelectedItems.Count = 0 Then Exit Sub
        ' The call goes through frmDoctorOT_02's default form instance.
        frmDoctorOT_02.Add_Item_To_List(lvAdviceList.SelectedItems(0).SubItems(1).Text)
        Me.Close()
    End Sub

    Private Sub lvAdviceList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvAdviceList.DoubleClick
        ' Double-clicking reuses the same path as the Select button.
        btnSelect.PerformClick()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
