' Records employee timesheet entries in a SQL Server Compact database and lets the user pick from
' a to-do task list. The upper list shows timesheet rows for the day in dtpDate. Selecting a row
' loads its fields and sets lbl_Mode to "Edit / Delete", which the Edit and Delete buttons
' require. Refresh_LV switches back to "Add" and proposes the next record ID. The task list is
' filtered by the search date, group and name controls, and clicking a task copies its id and
' details into the entry fields.
Imports System.Data.SqlServerCe
Public Class frmTimeSheet

    ''' <summary>
    ''' One connection, built from MCP.cn, is shared by every query on the form and handed to the
    ''' MCP_CE helpers.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    Private Sub frmTimeSheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Refresh_LV runs first, so the form opens in Add mode with a proposed ID and the
        ' timesheet rows for dtpDate's day.
        Refresh_LV()
        ' Tasks are matched by day as text: SQL style 106 gives "dd mon yyyy" and must equal the
        ' picker's "dd MMM yyyy" string, so any time of day is ignored, e.g. day 5 of March gives
        ' "05 Mar" plus the year, with the invariant culture's month names on both sides.
        Refresh_Task(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpS_EntryDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'")
    End Sub

    Private Sub cmbEmpGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpGroup.SelectedIndexChanged
        ' Doubling apostrophes keeps a group name containing a quote inside the SQL literal. Add
        ' and Edit later read SelectedItem as a KeyValuePair, using its Key as emp_id.
        MCP_CE.Fill_Combo(cmbEmpName, "emp_id", "emp_name", "t_employee_list", " where emp_group = '" + cmbEmpGroup.Text.Replace("'", "''") + "'", Connnayan_hospital)
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() Then

                Dim sqlcmd As New SqlCeCommand
                ' Task_id passes through Check_Null, so an empty box stores NULL. The other text
                ' fields store whatever text they hold, empty strings included.
                sqlcmd.CommandText = "Insert into t_timesheet" _
                                & "(task_id, task_details, emp_group, emp_id, emp_name, date, work_place, time_period, status, activity_summary) " _
                                & "Values (@task_id, @task_details, @emp_group, @emp_id, @emp_name, @date, @work_place, @time_period, @status, @activity_summary)"
                sqlcmd.Connection = Connnayan_hospital
                With sqlcmd.Parameters
                    .AddWithValue("@task_id", Check_Null(txtTaskId.Text))
                    .AddWithValue("@task_details", txtTaskDetails.Text)

                    .AddWithValue("@emp_group", cmbEmpGroup.Text)
                    .AddWithValue("@emp_id", DirectCast(cmbEmpName.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@emp_name", cmbEmpName.Text)
                    .AddWithValue("@date", dtpDate.Value)
                    .AddWithValue("@work_place", txtWorkPlace.Text)
                    .AddWithValue("@time_period", txtTimePeriod.Text)
                    .AddWithValue("@status", cmbStatus.Text)
                    .AddWithValue("@activity_summary", txtActivitySummary.Text)
                End With
                ' The connection is opened only when closed. Finally closes it even if the insert
                ' throws; the outer Catch then reports the error and the typed values stay on the
                ' form.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Try
                    sqlcmd.ExecuteNonQuery()
                Finally
                    Connnayan_hospital.Close()
                End Try
                MsgBox("Record Save")

                ' The form is cleared before Refresh_LV reloads the list and proposes a new record
                ' ID.
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The result is untyped, so it can be either DBNull.Value or the string. An empty string gives
    ''' DBNull; any other text, including spaces, is returned unchanged.
    ''' </summary>
    Function Check_Null(ByVal Text As String)
        If Text = "" Then
            Return DBNull.Value
        Else
            Return Text
        End If
    End Function

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit acts only after a row has been picked from the list; in Add mode the click does
            ' nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim sqlcmd As New SqlCeCommand
                    sqlcmd.CommandText = "UPDATE t_timesheet  SET  task_id= @task_id, task_details= @task_details, emp_group= @emp_group, emp_id= @emp_id, emp_name= @emp_name, date= @date, work_place= @work_place, time_period= @time_period, status= @status, activity_summary= @activity_summary where  id = @id"
                    sqlcmd.Connection = Connnayan_hospital
                    With sqlcmd.Parameters
                        .AddWithValue("@task_id", Check_Null(txtTaskId.Text))
                        .AddWithValue("@task_details", txtTaskDetails.Text)

                        .AddWithValue("@emp_group", cmbEmpGroup.Text)
                        .AddWithValue("@emp_id", DirectCast(cmbEmpName.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@emp_name", cmbEmpName.Text)
                        .AddWithValue("@date", dtpDate.Value)
                        .AddWithValue("@work_place", txtWorkPlace.Text)
                        .AddWithValue("@time_period", txtTimePeriod.Text)
                        .AddWithValue("@status", cmbStatus.Text)
                        .AddWithValue("@activity_summary", txtActivitySummary.Text)
                        ' CInt turns the padded ID text back into a number, e.g. "007" becomes 7.
                        ' Non-numeric text throws, and the Catch below shows the error.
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
            If Validate_Entry() Then
                ' The record ID text is concatenated straight into the SQL. Validate_Entry also
                ' runs here, so a row whose group, name or summary box is empty is not deleted.
                MCP_CE.ExcuteQuery("delete from t_timesheet where id = " + (txtRecordID.Text) + "", Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next ID is padded to at least three digits, e.g. 7 becomes "007", while 1000 keeps
        ' all four digits.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_timesheet", Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.t_timesheet(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'"), "Record ID", lv_t_timesheet, Connnayan_hospital)

        ' The widths assume the query yields at least twelve columns; fewer would make
        ' Columns(index) throw.
        With lv_t_timesheet
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
        End With

    End Sub

    Private Sub lv_t_timesheet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_timesheet.SelectedIndexChanged
        If lv_t_timesheet.SelectedItems.Count <> 0 Then
            With lv_t_timesheet.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                ' These SubItem indexes must match the column order of STRSQL.t_timesheet: 0 id, 1
                ' date, 2 group, 4 name, 6 task id, 7 details, 8 time period, 9 work place, 10
                ' status, 11 summary. Columns 3 and 5 are not loaded.
                txtRecordID.Text = .SubItems(0).Text
                txtTaskId.Text = .SubItems(6).Text
                txtTaskDetails.Text = .SubItems(7).Text
                cmbEmpGroup.Text = .SubItems(2).Text
                cmbEmpName.Text = .SubItems(4).Text
                ' The date text is parsed with the current culture. Changing dtpDate here does not
                ' reload the list, because no handler in this form reacts to dtpDate.
                dtpDate.Value = Convert.ToDateTime(.SubItems(1).Text)
                txtWorkPlace.Text = .SubItems(9).Text
                txtTimePeriod.Text = .SubItems(8).Text
                cmbStatus.Text = .SubItems(10).Text
                txtActivitySummary.Text = .SubItems(11).Text

            End With
        End If
    End Sub

    ''' <summary>
    ''' Refresh and Cancel do the same thing: clear the fields and return to Add mode.
    ''' </summary>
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

    ''' <summary>
    ''' Each Check_ function treats any non-empty text as valid. On success it clears the control's
    ''' error icon; otherwise it sets "This field is required." on that control.
    ''' </summary>
    Function Check_cmbEmpGroup() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = cmbEmpGroup.Text.Length()
        If ITM_Length > 0 Then
            err1.SetError(cmbEmpGroup, String.Empty)
            Return True
        Else
            err1.SetError(cmbEmpGroup, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbEmpName() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = cmbEmpName.Text.Length()
        If ITM_Length > 0 Then
            err1.SetError(cmbEmpName, String.Empty)
            Return True
        Else
            err1.SetError(cmbEmpName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtActivitySummary() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = txtActivitySummary.Text.Length()
        If ITM_Length > 0 Then
            err1.SetError(txtActivitySummary, String.Empty)
            Return True
        Else
            err1.SetError(txtActivitySummary, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' The checks run in order and stop at the first failure, so later fields keep their previous
    ''' error marks. When the group or name check fails, control reaches End Function without a
    ''' Return, and the function yields the default False.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_cmbEmpGroup() Then
            If Check_cmbEmpName() Then
                If Check_txtActivitySummary() Then
                    Return True
                Else
                    Return False
                End If
            End If
        End If
    End Function

    Private Sub cmbS_Group_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbS_Group.SelectedIndexChanged
        Try
            ' The name combo is refilled for the chosen group, then the tasks are narrowed to the
            ' search date and that group. Any exception is ignored without a message.
            MCP_CE.Fill_Combo(cmbS_Name, "emp_id", "emp_name", "t_employee_list", " where emp_group = '" + cmbS_Group.Text.Replace("'", "''") + "'", Connnayan_hospital)
            Refresh_Task(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpS_EntryDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "' and a.emp_group = '" + cmbS_Group.Text.Replace("'", "''") + "'")
        Catch ex As Exception

        End Try
    End Sub

    Sub Refresh_Task(ByVal Condition As String)
        ' Condition is appended to the STRSQL.t_to_do_list query. The width settings below assume
        ' at least eight result columns.
        MCP_CE.Fill_ListView(STRSQL.t_to_do_list(Condition), "Record ID", lvTaskLists, Connnayan_hospital)
        With lvTaskLists
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
        End With
    End Sub

    Private Sub dtpS_EntryDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpS_EntryDate.ValueChanged
        Try
            ' A date change filters by date alone, dropping any group or name filter chosen
            ' before.
            Refresh_Task(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpS_EntryDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbS_Name_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbS_Name.SelectedIndexChanged
        Try
            ' The employee key is taken from the selected item and inserted unescaped. If the cast
            ' or query fails, the list keeps its last contents without any message.
            Refresh_Task(" where CONVERT(nvarchar(15), a.date, 106) = '" + dtpS_EntryDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "' and a.emp_id = '" + DirectCast(cmbS_Name.SelectedItem, KeyValuePair(Of String, String)).Key + "'")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvTaskLists_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvTaskLists.SelectedIndexChanged
        If lvTaskLists.SelectedItems.Count <> 0 Then
            With lvTaskLists.SelectedItems(0)
                ' Task subitem 0 fills the task id and subitem 6 fills the details. lbl_Mode is
                ' left unchanged, so in Add mode the task goes with the new entry, and in Edit
                ' mode it replaces the row's task on update.
                txtTaskId.Text = .SubItems(0).Text
                txtTaskDetails.Text = .SubItems(6).Text
            End With
        End If
    End Sub
End Class
