Imports System.Data.SqlServerCe

Public Class frmAddUser
    ''' <summary>
    ''' Shared by every handler and by the helpers in Refresh_LV; commands open it only when it is
    ''' closed and close it after running.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmAddUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' id is not written, so txtRecordID holds only the proposed id. user_id and active
                ' are saved as they stand, even when empty.
                cmd.CommandText = "Insert into t_users(users_group, user_id, user_name, full_name, email, mobile, password, active) Values (@users_group, @user_id, @user_name, @full_name, @email, @mobile, @password, @active)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@users_group", cmbUsersGroup.Text)
                    .AddWithValue("@user_id", txtUserID.Text)
                    .AddWithValue("@user_name", txtUserName.Text)
                    .AddWithValue("@full_name", txtFullName.Text)
                    .AddWithValue("@email", txtEmail.Text)
                    .AddWithValue("@mobile", txtMobile.Text)
                    .AddWithValue("@password", txtPassword.Text)
                    .AddWithValue("@active", cmbActive.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Refresh_LV after ClearAll restores Add mode, a proposed record ID, the list and
                ' the group choices.
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    ' Every field is overwritten, the password included. The password box is
                    ' loaded from a hidden list column, so an edit that leaves it untouched writes
                    ' back the same value.
                    cmd.CommandText = "UPDATE t_users  SET  users_group= @users_group, user_id= @user_id, user_name= @user_name, full_name= @full_name, email= @email, mobile= @mobile, password= @password, active= @active where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@users_group", cmbUsersGroup.Text)
                        .AddWithValue("@user_id", txtUserID.Text)
                        .AddWithValue("@user_name", txtUserName.Text)
                        .AddWithValue("@full_name", txtFullName.Text)
                        .AddWithValue("@email", txtEmail.Text)
                        .AddWithValue("@mobile", txtMobile.Text)
                        .AddWithValue("@password", txtPassword.Text)
                        .AddWithValue("@active", cmbActive.Text)
                        ' Val then CInt gives 7 for "007" and 0 for an empty box.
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
            ' Deleting also needs the required fields filled, so a picked user whose boxes were
            ' emptied cannot be deleted until they are filled again. There is no prompt and no
            ' Try.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand("delete from t_users where id = @id", Connnayan_hospital)
                cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' "000" pads the returned number, so 9 shows as "009" and 1000 as "1000".
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_users", Connnayan_hospital, Nothing), "000")
        ' The ten column indexes set below must exist in the list this fills, or the indexer
        ' throws.
        Fill_ListView(t_users(Nothing), "Record ID", lv_t_users, Connnayan_hospital)
        ' Columns 0 to 9 follow the t_users query: id, group, user id, user name, designation, full
        ' name, e-mail, mobile, password, active. The password column is kept but not shown.
        With lv_t_users
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 80
            .Columns(3).Width = 100
            .Columns(4).Width = 0
            .Columns(5).Width = 150
            .Columns(6).Width = 150
            .Columns(7).Width = 100
            .Columns(8).Width = 0
            .Columns(9).Width = 60
        End With
        ' This runs on every refresh, so the group choices are reloaded after each add, edit,
        ' delete, cancel or refresh.
        Fill_Combo_Single_Item(cmbUsersGroup, "role_name", "m_user_role", "", Connnayan_hospital)
    End Sub

    Private Sub lv_t_users_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_users.SelectedIndexChanged
        ' ListView raises this event on deselection too, so an empty selection is skipped.
        If lv_t_users.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_t_users.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            cmbUsersGroup.Text = Item.SubItems(1).Text
            txtUserID.Text = Item.SubItems(2).Text
            txtUserName.Text = Item.SubItems(3).Text
            ' Subitem 4 is skipped because the form has no box for that column; subitems 5 to 9
            ' fill the rest.
            txtFullName.Text = Item.SubItems(5).Text
            txtEmail.Text = Item.SubItems(6).Text
            txtMobile.Text = Item.SubItems(7).Text
            ' This subitem sits in a zero-width column, so the password is loaded even though the
            ' list does not show it.
            txtPassword.Text = Item.SubItems(8).Text
            cmbActive.Text = Item.SubItems(9).Text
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

    Function Check_Required(ByVal ctl As Control) As Boolean
        Dim passed As Boolean = False
        ' Works for text boxes and combo boxes alike through Control.Text. Text of only spaces
        ' passes, and String.Empty clears the mark.
        If ctl.Text.Length > 0 Then
            err1.SetError(ctl, String.Empty)
            passed = True
        Else
            err1.SetError(ctl, "This field is required.")
        End If
        Return passed
    End Function

    ''' <summary>
    ''' The group and the five columns t_users holds as NOT NULL are required; checking stops at the
    ''' first empty one.
    ''' </summary>
    Function Validate_Entry() As Boolean
        ' txtUserID and cmbActive are not among the checks.
        If Check_Required(cmbUsersGroup) = False Then Return False
        If Check_Required(txtUserName) = False Then Return False
        If Check_Required(txtFullName) = False Then Return False
        If Check_Required(txtEmail) = False Then Return False
        If Check_Required(txtMobile) = False Then Return False
        If Check_Required(txtPassword) = False Then Return False
        Return True
    End Function
End Class
