' Maintains two SQL Server Compact tables from one form: account groups in m_ac_head in the
' "Grouping" region, and sub-heads in m_ac_sub_head, each tied to a group code, in the "Create Sub
' Head" region. Both halves share the connection field, the err1 error provider and the lbl_Mode
' label. Selecting a list row sets lbl_Mode to "Edit / Delete" and fills the inputs, while either
' refresh sets it back to "Add" and proposes the next record id. Adds and edits open the
' connection if it is closed, run a parameterised command and close it. Then MCP.ClearAll(Me)
' resets the form and a list is reloaded.
Imports System.Data.SqlServerCe
Public Class frmCodeGroup
#Region "variable "
    ''' <summary>
    ''' The one connection every query on this form uses. Commands open it only when it is closed
    ''' and close it right after executing, so it normally sits closed between clicks.
    ''' </summary>
    Private Connnayan_hospital As SqlCeConnection = New SqlCeConnection(MCP.cn())
#End Region
#Region "Grouping"
    ''' <summary>
    ''' Both lists are loaded unfiltered. Refresh_LV runs last, so lbl_Mode and both proposed ids
    ''' start in their "Add" state.
    ''' </summary>
    Private Sub frmCodeGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_G_LV("")
        Refresh_LV("")
    End Sub
    ''' <summary>
    ''' Only the group code and name are inserted. The id shown in txt_G_Record_ID is not part of
    ''' the statement.
    ''' </summary>
    Private Sub btn_G_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Add.Click
        Try
            If Me.Validate_G_Entry = True Then
                Dim m_cmd As New SqlCeCommand
                m_cmd.CommandText = "Insert into m_ac_head(group_code, group_name) Values (@group, @group_name)"
                m_cmd.Connection = Me.Connnayan_hospital
                With m_cmd.Parameters
                    .AddWithValue("@group", Me.cmbGroup.Text)
                    .AddWithValue("@group_name", Me.txtGroupName.Text)
                End With
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                    Me.Connnayan_hospital.Open()
                End If
                m_cmd.ExecuteNonQuery()
                Me.Connnayan_hospital.Close()
                MsgBox("Record Save")
                Call MCP.ClearAll(Me)
                Call Refresh_G_LV("")
            End If
        Catch ex As Exception
            ' Shows the short message followed by the full exception text, including the stack
            ' trace.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_G_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Edit.Click
        Try
            ' Edit and delete act only after a list row was picked. In "Add" mode the click does
            ' nothing and shows no message.
            If Me.lbl_Mode.Text = "Edit / Delete" Then
                If Me.Validate_G_Entry = True Then
                    Dim m_cmd As New SqlCeCommand
                    m_cmd.CommandText = "UPDATE m_ac_head  SET  group_code= @group, group_name= @group_name where  id = @id"
                    m_cmd.Connection = Me.Connnayan_hospital
                    With m_cmd.Parameters
                        .AddWithValue("@group", Me.cmbGroup.Text)
                        .AddWithValue("@group_name", Me.txtGroupName.Text)
                        ' CInt turns the shown id such as "007" into 7. Non-numeric text throws
                        ' here and lands in the Catch below.
                        .AddWithValue("@id", CInt(Me.txt_G_Record_ID.Text))
                    End With
                    If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                        Me.Connnayan_hospital.Open()
                    End If
                    m_cmd.ExecuteNonQuery()
                    Me.Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    Call MCP.ClearAll(Me)
                    Call Refresh_G_LV("")

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_G_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Delete.Click
        If Me.lbl_Mode.Text = "Edit / Delete" Then
            If Me.Validate_G_Entry = True Then
                ' The id text is appended directly into the statement. Validate_G_Entry must still
                ' pass, so both group fields must be non-empty even though only the id is used.
                MCP_CE.ExcuteQuery("delete from m_ac_head where id = " & Me.txt_G_Record_ID.Text & "", Me.Connnayan_hospital)
                Call MCP.ClearAll(Me)
                Call Refresh_G_LV("")
            End If
        End If
    End Sub
    Private Sub btn_G_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Refresh.Click
        Call MCP.ClearAll(Me)
        Call Refresh_G_LV("")
    End Sub
    Private Sub btn_G_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_G_Cancel.Click
        Call MCP.ClearAll(Me)
        Call Refresh_G_LV("")
    End Sub
    ''' <summary>
    ''' Condition is a SQL suffix handed to STRSQL.m_ac_head, and "" lists every row. Because this
    ''' sets lbl_Mode to "Add", it also takes the sub-head half out of edit mode.
    ''' </summary>
    Public Sub Refresh_G_LV(ByVal Condition As String)
        Me.lbl_Mode.Text = "Add"
        ' Format pads the result of MCP_CE.GetMaxIDPlus1 to at least three digits, so 42 shows as
        ' "042" and 1235 stays "1235".
        Me.txt_G_Record_ID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_ac_head", Me.Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.m_ac_head(Condition), "Record ID", lv_m_ac_head, Me.Connnayan_hospital)

        With Me.lv_m_ac_head
            ' The widths assume the query yields at least three columns; fewer would throw on the
            ' index.
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100

        End With
        ' Reloads cmbGroupName from the group_code column, so a newly added group appears as a
        ' choice in the sub-head half.
        Call MCP_CE.Fill_Combo_Single_Item(Me.cmbGroupName, "group_code", "m_ac_head", "", Me.Connnayan_hospital)

    End Sub
    ''' <summary>
    ''' Columns are read by position: 0 is the record id, 1 the group code and 2 the group name.
    ''' </summary>
    Private Sub lv_m_ac_head_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_ac_head.SelectedIndexChanged
        If Me.lv_m_ac_head.SelectedItems.Count = 0 Then Exit Sub
        With Me.lv_m_ac_head.SelectedItems(0)
            ' Setting this text can raise cmbGroup_SelectedIndexChanged, which resets lbl_Mode and
            ' txt_G_Record_ID, so they are set after it.
            Me.cmbGroup.Text = .SubItems(1).Text
            Me.lbl_Mode.Text = "Edit / Delete"
            Me.txt_G_Record_ID.Text = .SubItems(0).Text
            Me.txtGroupName.Text = .SubItems(2).Text
        End With
    End Sub
    ''' <summary>
    ''' Any non-empty text passes, including spaces only. On pass the error icon is cleared, and on
    ''' failure it is set.
    ''' </summary>
    Public Function Check_cmbGroup() As Boolean
        Dim MyLen As Integer = Me.cmbGroup.Text.Length
        If MyLen > 0 Then
            Me.err1.SetError(Me.cmbGroup, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.cmbGroup, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtGroupName() As Boolean
        Dim MyLen As Integer = Me.txtGroupName.Text.Length
        If MyLen > 0 Then
            Me.err1.SetError(Me.txtGroupName, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.txtGroupName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Checks stop at the first empty field, so only that field is flagged. An empty cmbGroup falls
    ''' into the empty Else branch, and the function returns its default False.
    ''' </summary>
    Public Function Validate_G_Entry() As Boolean
        If Check_cmbGroup() = True Then

            If Check_txtGroupName() = True Then

                Return True
            Else : Return False
            End If
        Else

        End If
    End Function
#End Region
#Region "Create Sub Head"
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Me.Validate_Entry = True Then
                ' The chosen group is kept in X across MCP.ClearAll(Me) and written back
                ' afterwards, so the next sub-head can be entered for the same group.
                Dim X As String = Me.cmbGroupName.Text
                Dim m_cmd As New SqlCeCommand
                m_cmd.CommandText = "Insert into m_ac_sub_head(group_name, head_name, sub_head, sub_head_name) Values (@group, @head_name, @sub_head, @sub_head_name)"
                m_cmd.Connection = Me.Connnayan_hospital
                With m_cmd.Parameters
                    .AddWithValue("@group", Me.cmbGroupName.Text)
                    .AddWithValue("@head_name", Me.txtHeadName.Text)
                    .AddWithValue("@sub_head", Me.txtSubHead.Text)
                    .AddWithValue("@sub_head_name", Me.txtSubHeadName.Text)
                End With
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                    Me.Connnayan_hospital.Open()
                End If
                m_cmd.ExecuteNonQuery()
                Me.Connnayan_hospital.Close()
                MsgBox("Record Save")
                Call MCP.ClearAll(Me)
                Me.cmbGroupName.Text = X

                ' Quotes in the group are doubled before being placed in the filter, so O'Neil
                ' becomes 'O''Neil' and the list shows only that group's sub-heads.
                Call Refresh_LV(" where a.group_name = '" & Me.cmbGroupName.Text.Replace("'", "''") & "'")
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If Me.lbl_Mode.Text = "Edit / Delete" Then
                If Me.Validate_Entry = True Then
                    Dim X As String = Me.cmbGroupName.Text
                    Dim m_cmd As New SqlCeCommand
                    ' The row is matched by the numeric id parsed from txtRecordID. All four text
                    ' columns are overwritten from the inputs.
                    m_cmd.CommandText = "UPDATE m_ac_sub_head  SET  group_name= @group, head_name= @head_name, sub_head= @sub_head, sub_head_name= @sub_head_name where  id = @id"
                    m_cmd.Connection = Me.Connnayan_hospital
                    With m_cmd.Parameters
                        .AddWithValue("@group", Me.cmbGroupName.Text)
                        .AddWithValue("@head_name", Me.txtHeadName.Text)
                        .AddWithValue("@sub_head", Me.txtSubHead.Text)
                        .AddWithValue("@sub_head_name", Me.txtSubHeadName.Text)
                        .AddWithValue("@id", CInt(Me.txtRecordID.Text))

                    End With
                    If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                        Me.Connnayan_hospital.Open()
                    End If
                    m_cmd.ExecuteNonQuery()
                    Me.Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    Call MCP.ClearAll(Me)
                    ' After the group is put back, no list reload follows here, unlike the add
                    ' path.
                    Me.cmbGroupName.Text = X
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If Me.lbl_Mode.Text = "Edit / Delete" Then
            If Me.Validate_Entry = True Then
                ' The id text is appended into the delete statement. All four sub-head fields must
                ' pass Validate_Entry first, and afterwards the unfiltered list is shown.
                MCP_CE.ExcuteQuery("delete from m_ac_sub_head where id = " & Me.txtRecordID.Text & "", Me.Connnayan_hospital)
                Call MCP.ClearAll(Me)
                Refresh_LV("")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like Refresh_G_LV for m_ac_sub_head, but sizes five columns and refills no combo.
    ''' </summary>
    Public Sub Refresh_LV(ByVal Condition As String)
        Me.lbl_Mode.Text = "Add"
        Me.txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_ac_sub_head", Me.Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.m_ac_sub_head(Condition), "Record ID", lv_m_ac_sub_head, Me.Connnayan_hospital)
        With Me.lv_m_ac_sub_head
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100

        End With

    End Sub
    ''' <summary>
    ''' Columns are read by position: 0 record id, 1 group, 2 head name, 3 sub-head code, 4 sub-head
    ''' name.
    ''' </summary>
    Private Sub lv_m_ac_sub_head_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_ac_sub_head.SelectedIndexChanged
        If Me.lv_m_ac_sub_head.SelectedItems.Count = 0 Then Exit Sub
        With Me.lv_m_ac_sub_head.SelectedItems(0)
            ' Setting this text can raise cmbGroupName_SelectedIndexChanged, which rewrites the
            ' record id, sub-head and head name and resets lbl_Mode. The lines below then set them
            ' again from the row.
            Me.cmbGroupName.Text = .SubItems(1).Text
            Me.lbl_Mode.Text = "Edit / Delete"
            Me.txtRecordID.Text = .SubItems(0).Text
            Me.txtHeadName.Text = .SubItems(2).Text
            Me.txtSubHead.Text = .SubItems(3).Text
            Me.txtSubHeadName.Text = .SubItems(4).Text
        End With

    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV("")
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV("")
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter moves focus along group, head name, sub-head and sub-head name. This handler and the
    ''' next two form that chain.
    ''' </summary>
    Private Sub cmbGroupName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGroupName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtHeadName.Focus()
        End If
    End Sub
    Private Sub txtHeadName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHeadName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtSubHead.Focus()
        End If
    End Sub
    Private Sub txtSubHead_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubHead.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtSubHeadName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The chain ends at the last field, so Enter here moves nowhere.
    ''' </summary>
    Private Sub txtSubHeadName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubHeadName.KeyPress

    End Sub
    Public Function Check_cmbGroupName() As Boolean
        Dim MyLen As Integer = Me.cmbGroupName.Text.Length
        If MyLen > 0 Then

            Me.err1.SetError(Me.cmbGroupName, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.cmbGroupName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtHeadName() As Boolean
        Dim MyLen As Integer = Me.txtHeadName.Text.Length
        If MyLen > 0 Then
            Me.err1.SetError(Me.txtHeadName, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.txtHeadName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtSubHead() As Boolean
        Dim MyLen As Integer = Me.txtSubHead.Text.Length
        If MyLen > 0 Then
            Me.err1.SetError(Me.txtSubHead, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.txtSubHead, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtSubHeadName() As Boolean
        Dim MyLen As Integer = Me.txtSubHeadName.Text.Length
        If MyLen > 0 Then
            Me.err1.SetError(Me.txtSubHeadName, String.Empty)
            Return True
        Else
            Me.err1.SetError(Me.txtSubHeadName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Fields are checked top to bottom, and only the first empty one is flagged.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        If Me.Check_cmbGroupName = True Then
            If Me.Check_txtHeadName = True Then
                If Me.Check_txtSubHead = True Then
                    If Me.Check_txtSubHeadName = True Then
                        Return True
                    Else : Return False
                    End If
                Else : Return False
                End If
            Else : Return False
            End If
        Else : Return False
        End If
    End Function
    ''' <summary>
    ''' Picking a group proposes a new id and builds the sub-head code as the group, a dot and the
    ''' result of GetCountPlus1 for that group. For example, group A1 with a result of 4 gives
    ''' "A1.4".
    ''' </summary>
    Private Sub cmbGroupName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroupName.SelectedIndexChanged
        Me.txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_ac_sub_head", Me.Connnayan_hospital, Nothing), "000")
        Me.txtSubHead.Text = Me.cmbGroupName.Text & "." & MCP_CE.GetCountPlus1("m_ac_sub_head", " where group_name = '" & Me.cmbGroupName.Text.Replace("'", "''") & "'", Connnayan_hospital)
        ' The head name is the group_name in m_ac_head whose group_code equals the selected group,
        ' with quotes doubled.
        Me.txtHeadName.Text = MCP_CE.Get_Field_Values("group_name", "m_ac_head", " where group_code = '" & Me.cmbGroupName.Text.Replace("'", "''") & "'", Connnayan_hospital)
        ' Also resets lbl_Mode to "Add" and recomputes txtRecordID, which is why the row-selection
        ' handler writes them again afterwards.
        Refresh_LV(" where a.group_name = '" & Me.cmbGroupName.Text.Replace("'", "''") & "'")
    End Sub
    Private Sub cmbGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroup.SelectedIndexChanged
        ' Filters the group list to the typed or picked code. Refresh_G_LV then refills
        ' cmbGroupName and resets lbl_Mode.
        Refresh_G_LV(" where a.group_code = '" & Me.cmbGroup.Text.Replace("'", "''") & "'")
    End Sub
#End Region
End Class
