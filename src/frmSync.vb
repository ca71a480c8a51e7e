Imports System.Data.SqlServerCe
''' <summary>
''' Report > Send Daily Report: mails the day's patient, billing and purchase report
''' (EmailRpt.Daily_Patient_Records) to the addresses of the chosen e-mail group.
''' </summary>
Public Class frmSync
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmSync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MCP_CE.Fill_Combo_Single_Item(cmbEmailGroup, "group_name", "m_email_group", "", Connnayan_hospital)
        MCP_CE.Fill_Combo(cmbSupplier, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        If cmbEmailGroup.Items.Count > 1 Then cmbEmailGroup.SelectedIndex = 1
    End Sub

    ''' <summary>Lists the group's people and addresses (group, name, e-mail), as sendmail reads them.</summary>
    Private Sub cmbEmailGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmailGroup.SelectedIndexChanged
        Dim dt As DataTable = MCP_CE.GetDataTable(STRSQL.t_email_list(" where a.group_name = '" + cmbEmailGroup.Text.Replace("'", "''") + "'"), Connnayan_hospital)
        lvEmail_List.Items.Clear()
        For Each row As DataRow In dt.Rows
            lvEmail_List.Items.Add(New ListViewItem(New String() {row("Group Name").ToString, row("Person Name").ToString, row("Email Id").ToString}))
        Next
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        EmailRpt.Daily_Patient_Records(lvEmail_List, dtpReportDate, cmbSupplier, Connnayan_hospital)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
