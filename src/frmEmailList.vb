Imports System.Data.SqlServerCe

Public Class frmEmailList
    ''' <summary>
    ''' One connection serves every handler on the form. Each command opens it only when it is
    ''' Closed and closes it right after running, so it stays open for a single statement at a time.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmEmailList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Refresh_G_LV runs first because it also fills cmbGroupName, which the email entry side
        ' uses. Refresh_LV("") then lists every email entry with no group filter.
        Refresh_G_LV()
        Refresh_LV("")
    End Sub

#Region "Email Group"
    Private Sub btn_G_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Add.Click
        Try
            ' A group is saved only when its name box is not empty. The id column is left out of
            ' the insert, so the table supplies it, and txt_G_Record_ID is not read here.
            If Validate_G_Entry() = True Then
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into m_email_group(group_name) Values (@group_name)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", txtGroupName.Text)
                End With
                ' If ExecuteNonQuery throws, the Close below is skipped and the connection stays
                ' open. This check keeps the next command from calling Open on a connection that
                ' is already open.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' After a save, ClearAll empties the inputs and both sides are rebuilt. The new
                ' group then shows in the group list and in cmbGroupName, and the email list goes
                ' back to all entries.
                ClearAll(Me)
                Refresh_G_LV()
                Refresh_LV("")
            End If
        Catch ex As Exception
            ' ex.Message is followed by ex.ToString, which repeats the message and adds the
            ' exception type and stack trace.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_G_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Edit.Click
        Try
            ' Edit acts only after a group row was picked, because picking one sets lbl_Mode_01 to
            ' exactly "Edit / Delete". In "Add" mode the click does nothing.
            If lbl_Mode_01.Text = "Edit / Delete" Then
                If Validate_G_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    ' Only the name in m_email_group changes. Rows in t_email_list store the group
                    ' name as text and keep the name they were saved with.
                    cmd.CommandText = "UPDATE m_email_group  SET  group_name= @group_name where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@group_name", txtGroupName.Text)
                        ' Val reads the leading digits of the padded id, so "007" gives 7. An
                        ' empty box gives 0.
                        .AddWithValue("@id", CInt(Val(txt_G_Record_ID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_G_LV()
                    Refresh_LV("")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_G_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Delete.Click
        If lbl_Mode_01.Text = "Edit / Delete" Then
            ' Only the m_email_group row is removed. Email entries saved under that group name in
            ' t_email_list are not touched by this statement.
            Dim cmd As New SqlCeCommand("delete from m_email_group where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txt_G_Record_ID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ClearAll(Me)
            Refresh_G_LV()
            Refresh_LV("")
        End If
    End Sub

    Sub Refresh_G_LV()
        lbl_Mode_01.Text = "Add"
        ' Format with "000" pads the number from GetMaxIDPlus1 to at least three digits, so 7
        ' shows as 007 and 1234 stays 1234. The value is only shown; the inserts do not write it.
        txt_G_Record_ID.Text = Format(GetMaxIDPlus1("id", "m_email_group", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.m_email_group(Nothing), "Record ID", lv_m_email_group, Connnayan_hospital)
        ' Widths are set by index, so the query must return at least two columns. The first column
        ' is the id that the selection handler reads from SubItems(0).
        With lv_m_email_group
            .Columns(0).Width = 60
            .Columns(1).Width = 350
        End With
        ' Refilling cmbGroupName here makes groups that were added, renamed or deleted show up on
        ' the email entry side.
        Fill_Combo_Single_Item(cmbGroupName, "group_name", "m_email_group", "", Connnayan_hospital)
    End Sub

    Private Sub lv_m_email_group_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_email_group.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, and the Count check skips
        ' that case.
        If lv_m_email_group.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_email_group.SelectedItems(0)
            lbl_Mode_01.Text = "Edit / Delete"
            txt_G_Record_ID.Text = Item.SubItems(0).Text
            txtGroupName.Text = Item.SubItems(1).Text
        End If
    End Sub

    Private Sub btn_G_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Refresh.Click
        ' Refresh and Cancel reset both sides the same way: clear the inputs, rebuild the group
        ' list and combo, and list all email entries.
        ClearAll(Me)
        Refresh_G_LV()
        Refresh_LV("")
    End Sub

    Private Sub btn_G_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Cancel.Click
        ClearAll(Me)
        Refresh_G_LV()
        Refresh_LV("")
    End Sub

    Private Sub btn_G_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Close.Click
        Me.Close()
    End Sub

    Function Check_txtGroupName() As Boolean
        Dim passed As Boolean = False
        ' Any non-empty text passes, including spaces only. On success the ErrorProvider message
        ' is cleared, so an icon from an earlier failed check goes away.
        If txtGroupName.Text.Length > 0 Then
            err1.SetError(txtGroupName, String.Empty)
            passed = True
        Else
            err1.SetError(txtGroupName, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_G_Entry() As Boolean
        ' Further group rules would return False here, before the final True.
        If Check_txtGroupName() = False Then Return False
        Return True
    End Function
#End Region

#Region "Email List"
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                ' The group is kept aside before ClearAll empties the combo, so it can be restored
                ' and the next entry goes into the same group.
                Dim GroupNameText As String = cmbGroupName.Text
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into t_email_list(group_name, person_name, email_id) Values (@group_name, @person_name, @email_id)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", cmbGroupName.Text)
                    .AddWithValue("@person_name", txtPersonName.Text)
                    .AddWithValue("@email_id", txtEmailId.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                ' Refresh_LV is not called directly here. Putting the group text back selects that
                ' group in the refilled combo, which raises cmbGroupName_SelectedIndexChanged;
                ' that handler lists only that group's entries and resets the mode to "Add". If
                ' the text matches no listed group, no refresh happens from this path.
                Refresh_G_LV()
                cmbGroupName.Text = GroupNameText
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Like the group Edit, this needs a row picked in lv_t_email_list, which sets lbl_Mode
            ' to "Edit / Delete".
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim GroupNameText As String = cmbGroupName.Text
                    Dim cmd As New SqlCeCommand
                    ' All three fields are rewritten from the inputs, so changing the combo moves
                    ' an entry to another group.
                    cmd.CommandText = "UPDATE t_email_list  SET  group_name= @group_name, person_name= @person_name, email_id= @email_id where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@group_name", cmbGroupName.Text)
                        .AddWithValue("@person_name", txtPersonName.Text)
                        .AddWithValue("@email_id", txtEmailId.Text)
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_G_LV()
                    cmbGroupName.Text = GroupNameText
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' The group is kept across the delete for the same reason as in Add: restoring it
            ' relists that group's remaining entries.
            Dim GroupNameText As String = cmbGroupName.Text
            Dim cmd As New SqlCeCommand("delete from t_email_list where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ClearAll(Me)
            Refresh_G_LV()
            cmbGroupName.Text = GroupNameText
        End If
    End Sub

    ''' <summary>
    ''' Condition is passed unchanged into the query that STRSQL.t_email_list builds. It must
    ''' therefore start with a space and refer to that query's alias a. An empty string lists all
    ''' entries.
    ''' </summary>
    Sub Refresh_LV(ByVal Condition As String)
        lbl_Mode.Text = "Add"
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_email_list", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.t_email_list(Condition), "Record ID", lv_t_email_list, Connnayan_hospital)
        ' Four columns are expected, in the order id, group, person, email.
        ' lv_t_email_list_SelectedIndexChanged reads them back by those indexes.
        With lv_t_email_list
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 150
            .Columns(3).Width = 200
        End With
    End Sub

    Private Sub cmbGroupName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroupName.SelectedIndexChanged
        If cmbGroupName.Text.Length > 0 Then
            ' Single quotes are doubled so the literal stays closed. For example, Doctor's becomes
            ' " where a.group_name = 'Doctor''s'".
            Refresh_LV(" where a.group_name = '" & cmbGroupName.Text.Replace("'", "''") & "'")
        Else
            ' With empty text, the whole email list is shown again.
            Refresh_LV("")
        End If
    End Sub

    Private Sub lv_t_email_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_email_list.SelectedIndexChanged
        If lv_t_email_list.SelectedItems.Count <> 0 Then
            ' The sub-item indexes follow the column order fixed in Refresh_LV: 0 id, 1 group, 2
            ' person, 3 email.
            Dim Item As ListViewItem = lv_t_email_list.SelectedItems(0)
            ' The group is set first: a new group refills the list and sets the mode back to "Add".
            cmbGroupName.Text = Item.SubItems(1).Text
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtPersonName.Text = Item.SubItems(2).Text
            txtEmailId.Text = Item.SubItems(3).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel on this side do the same full reset as the group buttons.
        ClearAll(Me)
        Refresh_G_LV()
        Refresh_LV("")
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_G_LV()
        Refresh_LV("")
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Function Check_cmbGroupName() As Boolean
        Dim passed As Boolean = False
        ' Only emptiness is checked. The ErrorProvider icon is set on failure and cleared on
        ' success.
        If cmbGroupName.Text.Length > 0 Then
            err1.SetError(cmbGroupName, String.Empty)
            passed = True
        Else
            err1.SetError(cmbGroupName, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtPersonName() As Boolean
        Dim passed As Boolean = False
        If txtPersonName.Text.Length > 0 Then
            err1.SetError(txtPersonName, String.Empty)
            passed = True
        Else
            err1.SetError(txtPersonName, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtEmailId() As Boolean
        Dim passed As Boolean = False
        If txtEmailId.Text.Length > 0 Then
            err1.SetError(txtEmailId, String.Empty)
            passed = True
        Else
            err1.SetError(txtEmailId, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' Checks stop at the first failure. With an empty group, the person and email checks do
        ' not run, so their icons keep whatever state the last check left.
        If Check_cmbGroupName() = False Then Return False
        If Check_txtPersonName() = False Then Return False
        If Check_txtEmailId() = False Then Return False
        Return True
    End Function
#End Region
End Class
