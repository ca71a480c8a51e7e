Imports System.Data.SqlServerCe
''' <summary>
''' Keeps the tasks of t_to_do_list for one day: the ListView shows only tasks whose date falls on
''' the day in dtpDate, and the controls above it edit one task. Choosing an employee group refills
''' the employee combo with key/value pairs, and insert and update store the pair's key as emp_id
''' beside the displayed name. Refresh_LV runs on load, on each date change and after each write; it
''' resets the form to Add mode, proposes the next id and refills the group list. Selecting a row
''' copies it into the controls and switches to Edit / Delete, the only mode in which update and
''' delete act.
''' </summary>
Public Class frmtodolist

    ''' <summary>
    ''' One connection for the form; each write opens it only if it is closed and closes it
    ''' afterwards.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    Private Sub frmtodolist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub cmbEmpGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpGroup.SelectedIndexChanged
        ' Doubling the quotes keeps the group inside one SQL literal, so Doctor's becomes
        ' 'Doctor''s'.
        MCP_CE.Fill_Combo(cmbEmpName, "emp_id", "emp_name", "t_employee_list", " where emp_group = '" + cmbEmpGroup.Text.Replace("'", "''") + "'", Connnayan_hospital)
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() Then
                Dim sqlcmd As New SqlCeCommand
                sqlcmd.CommandText = "Insert into t_to_do_list" _
                                & "(date, emp_group, emp_id, emp_name, priority, task, status) " _
                                & "Values (@date, @emp_group, @emp_id, @emp_name, @priority, @task, @status)"
                sqlcmd.Connection = Connnayan_hospital
                With sqlcmd.Parameters
                    ' The picker's value carries the time of day, but the list matches by day
                    ' only, so a task saved at 14:30 still shows under its date.
                    .AddWithValue("@date", dtpDate.Value)
                    .AddWithValue("@emp_group", cmbEmpGroup.Text)
                    ' frmTimeSheet filters the tasks by this key, the employee's emp_id.
                    .AddWithValue("@emp_id", DirectCast(cmbEmpName.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@emp_name", cmbEmpName.Text)
                    .AddWithValue("@priority", cmbPriority.Text)
                    .AddWithValue("@task", txtTask.Text)
                    .AddWithValue("@status", cmbStatus.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                sqlcmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")

                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim sqlcmd As New SqlCeCommand
                    ' The date is rewritten from dtpDate, which is the day being shown, so an
                    ' edited task stays on that day's list.
                    sqlcmd.CommandText = "UPDATE t_to_do_list  SET  date= @date, emp_group= @emp_group, emp_id= @emp_id, emp_name= @emp_name, priority= @priority, task= @task, status= @status where  id = @id"
                    sqlcmd.Connection = Connnayan_hospital
                    With sqlcmd.Parameters
                        .AddWithValue("@date", dtpDate.Value)
                        .AddWithValue("@emp_group", cmbEmpGroup.Text)
                        .AddWithValue("@emp_id", DirectCast(cmbEmpName.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@emp_name", cmbEmpName.Text)
                        .AddWithValue("@priority", cmbPriority.Text)
                        .AddWithValue("@task", txtTask.Text)
                        .AddWithValue("@status", cmbStatus.Text)
                        ' CInt turns "007" into 7, but text that is not a number throws, and the
                        ' Catch below reports it.
                        .AddWithValue("@id", CInt(txtRecordID.Text))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    sqlcmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")

                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Delete requires the same fields as an add, so a row cannot be removed while group,
            ' name or task is empty.
            If Validate_Entry() Then
                Dim cmd As New SqlCeCommand("delete from t_to_do_list where id = @id", Connnayan_hospital)
                ' Unlike the update, Val turns non-numeric text into 0 instead of throwing.
                cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the tasks of the date in dtpDate, matched by day as frmTimeSheet matches them.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_to_do_list", Connnayan_hospital, Nothing), "000")
        ' Invariant culture keeps the English month abbreviation, for example "03 Mar 2025",
        ' whatever the user's locale, so it can be compared with the CONVERT style 106 text.
        MCP_CE.Fill_ListView(STRSQL.t_to_do_list(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'"), "Record ID", lv_t_to_do_list, Connnayan_hospital)
        With lv_t_to_do_list
            .Columns(0).Width = 60
            .Columns(1).Width = 90
            .Columns(2).Width = 90
            ' Width 0 hides the emp_id column while the column stays in each row.
            .Columns(3).Width = 0
            .Columns(4).Width = 120
            .Columns(5).Width = 60
            .Columns(6).Width = 160
            .Columns(7).Width = 80
        End With
        ' The group list is reloaded on each refresh, including each date change.
        MCP_CE.Fill_Combo_Single_Item(cmbEmpGroup, "emp_group", "t_employee_list", "", Connnayan_hospital)
    End Sub

    Private Sub lv_t_to_do_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_to_do_list.SelectedIndexChanged
        If lv_t_to_do_list.SelectedItems.Count <> 0 Then
            With lv_t_to_do_list.SelectedItems(0)
                ' Column order of the t_to_do_list query: 0 id, 1 date, 2 group, 3 emp id, 4 name,
                ' 5 priority, 6 task, 7 status. The group goes before the name, because it reloads
                ' the names. The date is left as it is: it is the date whose list is shown.
                cmbEmpGroup.Text = .SubItems(2).Text
                cmbEmpName.Text = .SubItems(4).Text
                cmbPriority.Text = .SubItems(5).Text
                txtTask.Text = .SubItems(6).Text
                cmbStatus.Text = .SubItems(7).Text
                txtRecordID.Text = .SubItems(0).Text
                lbl_Mode.Text = "Edit / Delete"
            End With
        End If
    End Sub

    ''' <summary>
    ''' Changing the date reloads the list and drops any selected row back to Add mode.
    ''' </summary>
    Private Sub dtpDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged
        Refresh_LV()
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Close()
    End Sub

    Function Check_Required(ByVal ctl As Control) As Boolean
        ' Only empty text fails, so text made of spaces passes; a pass clears any earlier error
        ' mark.
        If ctl.Text.Length > 0 Then
            err1.SetError(ctl, String.Empty)
            Return True
        Else
            err1.SetError(ctl, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' Checking stops at the first empty field, so fields after it keep whatever mark they had
        ' before.
        If Check_Required(cmbEmpGroup) = False Then Return False
        If Check_Required(cmbEmpName) = False Then Return False
        If Check_Required(txtTask) = False Then Return False
        Return True
    End Function
End Class
