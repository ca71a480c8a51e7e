' Maintains role names in m_user_role and per-role permission rows in t_role_permission, both
' through one shared SQL Server Compact connection. Each add or edit handler validates, builds a
' parameterized command, opens the connection only if it is closed, runs the command, closes the
' connection, then clears the form and calls Refresh_LV to reload both lists, the combos and the
' next IDs. Picking a list row copies its columns into the inputs and sets lbl_Mode to "Edit /
' Delete", which the edit and delete handlers require. Refresh_LV sets it back to "Add".
Imports System.Data.SqlServerCe

Public Class frmUserRole
    ''' <summary>
    ''' Single connection used by every handler and helper call on this form.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
    Private Sub btn_G_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Add.Click
        Try
            ' Validation only requires a non-empty role name. On failure nothing is written and
            ' the error provider marks the text box.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into m_user_role(role_name) Values (@role_name)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@role_name", txtRoleName.Text)
                End With
                ' Opening only when closed lets this run even if an earlier failure left the
                ' connection open.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                ' If ExecuteNonQuery throws, this Close is skipped and the catch block runs
                ' instead.
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' ClearAll comes first so that Refresh_LV can then repopulate the ID boxes and
                ' mode labels it owns.
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' Shows the message followed by the full exception text, stack trace included.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_G_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Edit.Click
        Try
            ' Without a selected row the mode is "Add", so the click does nothing and shows no
            ' message.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_user_role  SET  role_name= @role_name where  id = @id"


                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters

                        .AddWithValue("@role_name", txtRoleName.Text)
                        ' Val reads the leading number of the text, so a padded ID such as "007"
                        ' becomes 7. Text with no leading digits gives 0.
                        .AddWithValue("@id", CInt(Val(txtRoleID.Text)))
                    End With

                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_G_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' The delete needs only the ID, yet it still requires a non-empty role name to pass
            ' validation.
            If Validate_Entry() = True Then
                ' The Double from Val is joined into the SQL text, so "007" produces "delete from
                ' m_user_role where id = 7".
                ExcuteQuery("delete from m_user_role where id = " & Val(txtRoleID.Text) & "", Connnayan_hospital)
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets both sections to Add mode, fills in the next free IDs, and reloads both list views,
    ''' the role combo and the module list. Form load, every successful change and the refresh and
    ''' cancel buttons all call it.
    ''' </summary>
    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        lbl_Mode_01.Text = "Add"
        ' The "000" format pads to three digits, so 7 shows as "007". A value such as 1234 keeps
        ' all four digits.
        txtRoleID.Text = Format(GetMaxIDPlus1("id", "m_user_role", Connnayan_hospital, Nothing), "000")
        Fill_ListView(m_user_role(Nothing), "Record ID", lv_m_user_role, Connnayan_hospital)
        ' Width settings assume Fill_ListView has already created these columns, so they must come
        ' after the fill.
        With lv_m_user_role
            .Columns(0).Width = 60
            .Columns(1).Width = 100
        End With

        ' Permission rows store the role by name, and this combo takes its names from
        ' m_user_role.role_name.
        Fill_Combo_Single_Item(cmbRoleName, "role_name", "m_user_role", "", Connnayan_hospital)

        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_role_permission", Connnayan_hospital, Nothing), "000")
        Fill_ListView(t_role_permission(Nothing), "Record ID", lv_t_role_permission, Connnayan_hospital)
        ' Columns 0 to 8 line up with the subitems read back in
        ' lv_t_role_permission_SelectedIndexChanged.
        With lv_t_role_permission
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
        End With

        ' Module choices are matched by position in cmbModule_SelectedIndexChanged (cases 1 to 5 and 7),
        ' not by text. Inserting or reordering entries here changes which submodule list appears.
        Dim ArryStr As String() = {"", "Master", "Reception", "Administration", "Accounts", "Inventory", "Report", "Website", "Utility Software", "Help & Support"}

        cmbModule.DataSource = ArryStr

    End Sub

    Private Sub lv_m_user_role_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_user_role.SelectedIndexChanged
        If lv_m_user_role.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_user_role.SelectedItems(0)
            ' lbl_Mode is shared with the permission section, so choosing a role row also enables
            ' the permission edit and delete buttons.
            lbl_Mode.Text = "Edit / Delete"
            ' The ID is kept exactly as displayed, padding included; Val strips it again when the
            ' ID is used.
            txtRoleID.Text = Item.SubItems(0).Text
            txtRoleName.Text = Item.SubItems(1).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Function Check_txtRoleName() As Boolean
        Dim passed As Boolean = False
        ' Only the length is checked, so a name made only of spaces passes.
        If txtRoleName.Text.Length > 0 Then
            ' Setting an empty string clears any error left by an earlier failed check.
            err1.SetError(txtRoleName, String.Empty)
            passed = True
        Else
            err1.SetError(txtRoleName, "This field is required.")
        End If
        Return passed
    End Function

    ''' <summary>
    ''' Returns False at the first failed check, which leaves room for more field checks in the same
    ''' pattern.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtRoleName() = False Then Return False
        Return True
    End Function

    Private Sub btn_G_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Refresh.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_G_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_G_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Close.Click
        Me.Close()
    End Sub

    Private Sub frmUserRole_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Only the role and module combos are validated. Submodule and the four permission
            ' combos are saved as whatever text they hold, empty included.
            If Validate_Permission_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' The id column is not supplied here. The ID shown in txtRecordID is never written
                ' by this insert.
                cmd.CommandText = "Insert into t_role_permission(role_name, module, submodule, can_add, can_edit, can_delete, see_report, see_online_reports) Values (@role_name, @module, @submodule, @can_add, @can_edit, @can_delete, @see_report, @see_online_reports)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@role_name", cmbRoleName.Text)
                    .AddWithValue("@module", cmbModule.Text)
                    .AddWithValue("@submodule", cmbSubmodule.Text)
                    .AddWithValue("@can_add", cmbCanAdd.Text)
                    .AddWithValue("@can_edit", cmbCanEdit.Text)
                    .AddWithValue("@can_delete", cmbCanDelete.Text)

                    .AddWithValue("@see_report", cmbSeeReport.Text)
                    .AddWithValue("@see_online_reports", cmbSeeOnlineReports.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                ' Reloading rebinds cmbModule, which resets the submodule list as well.
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Permission_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE t_role_permission  SET  role_name= @role_name, module= @module, submodule= @submodule, can_add= @can_add, can_edit= @can_edit, can_delete= @can_delete, see_report= @see_report, see_online_reports= @see_online_reports where  id = @id"


                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@role_name", cmbRoleName.Text)
                        .AddWithValue("@module", cmbModule.Text)
                        .AddWithValue("@submodule", cmbSubmodule.Text)
                        .AddWithValue("@can_add", cmbCanAdd.Text)
                        .AddWithValue("@can_edit", cmbCanEdit.Text)
                        .AddWithValue("@can_delete", cmbCanDelete.Text)

                        .AddWithValue("@see_report", cmbSeeReport.Text)
                        .AddWithValue("@see_online_reports", cmbSeeOnlineReports.Text)
                        ' The row to update is identified by txtRecordID, which the list selection
                        ' sets. Without a selection it holds the next-ID value from Refresh_LV.
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With

                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Permission_Entry() = True Then
                ' Built the same way as the role delete, so an ID of "012" gives "where id = 12".
                ExcuteQuery("delete from t_role_permission where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies subitems 0 to 8 into the inputs in the same column order the insert uses.
    ''' </summary>
    Private Sub lv_t_role_permission_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_role_permission.SelectedIndexChanged
        If lv_t_role_permission.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_t_role_permission.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            cmbRoleName.Text = Item.SubItems(1).Text
            ' The module is set before the submodule. A matching module text can change the
            ' selection, and the module handler then rebinds cmbSubmodule, so a submodule set
            ' earlier could be lost.
            cmbModule.Text = Item.SubItems(2).Text
            cmbSubmodule.Text = Item.SubItems(3).Text
            cmbCanAdd.Text = Item.SubItems(4).Text
            cmbCanEdit.Text = Item.SubItems(5).Text
            cmbCanDelete.Text = Item.SubItems(6).Text
            cmbSeeReport.Text = Item.SubItems(7).Text
            cmbSeeOnlineReports.Text = Item.SubItems(8).Text
        End If
    End Sub

    Function Check_cmbRoleName() As Boolean
        Dim passed As Boolean = False
        ' Same rule as the role name: any non-empty text passes, including text typed that is not
        ' in the list.
        If cmbRoleName.Text.Length > 0 Then
            err1.SetError(cmbRoleName, String.Empty)
            passed = True
        Else
            err1.SetError(cmbRoleName, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_cmbModule() As Boolean
        Dim passed As Boolean = False
        If cmbModule.Text.Length > 0 Then
            err1.SetError(cmbModule, String.Empty)
            passed = True
        Else
            err1.SetError(cmbModule, "This field is required.")
        End If
        Return passed
    End Function

    ''' <summary>
    ''' Exit Function returns the Boolean default, False. If the role check fails, the module check
    ''' does not run and its error mark is left unchanged.
    ''' </summary>
    Function Validate_Permission_Entry() As Boolean
        If Check_cmbRoleName() = False Then Exit Function
        If Check_cmbModule() = False Then Exit Function
        Return True
    End Function

    ''' <summary>
    ''' Chooses the submodule choices by the module's position in the list, not by its text.
    ''' </summary>
    Private Sub cmbModule_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModule.SelectedIndexChanged
        Dim ArryStr As String() = {"", "Master", "Reception", "Administration", "Accounts", "Inventory", "Report", "Website", "Utility Software", "Help & Support"}
        Dim ArryStr2 As String() = {""}

        ' Index 0, index 6 and any index above 7 leave only the blank submodule entry.
        Select Case cmbModule.SelectedIndex
            Case 1
                ArryStr2 = {"", "Drop Down Lists", "Add Email List", "Add Employee List"}
            Case 2
                ArryStr2 = {"", "Patient Entry", "Employee Attendance", "Patient Followup", "Daily Timesheet"}
            Case 3
                ArryStr2 = {"", "Role Managment", "User Managment", "To Do List", "Meeting Details"}
            Case 4
                ArryStr2 = {"", "Account Head", "Insurance", "Daily Expense Report"}
            Case 5
                ArryStr2 = {"", "Pharmacy", "Optical", "Miscellaneous"}
            Case 7
                ArryStr2 = {"", "Website Contents", "Blog"}
        End Select

        ' A new array is bound each time, so any earlier submodule choice is replaced along with
        ' the list.
        cmbSubmodule.DataSource = ArryStr2

    End Sub
End Class
