Imports System.Data.SqlServerCe
Public Class frmAddFrame
    ''' <summary>
    ''' The frame names that frmFrameStock searches (m_frame_names): code and name.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmAddFrame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Validate_Entry requires both the code and the name; when it fails, nothing is sent
            ' to the database.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' id is not in the column list, so the record ID shown on the form is only a
                ' proposal and is not stored with the row.
                cmd.CommandText = "Insert into m_frame_names(frame_code, frame_name) Values (@frame_code, @frame_name)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@frame_code", txtFrameCode.Text)
                    .AddWithValue("@frame_name", txtFrameName.Text)
                End With
                ' Open is skipped when the connection is already open, for example after a command
                ' that threw before Close ran, because opening an open connection throws.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Refresh_LV runs after ClearAll, so the proposed record ID and frame code it
                ' writes are what stays on the form.
                MCP.ClearAll(Me)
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
                    ' Rows are matched on id, and frame_code is written too, so a code proposed in
                    ' Add mode can be replaced when editing.
                    cmd.CommandText = "UPDATE m_frame_names  SET  frame_code= @frame_code, frame_name= @frame_name where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@frame_code", txtFrameCode.Text)
                        .AddWithValue("@frame_name", txtFrameName.Text)
                        ' Val then CInt turns "012" into 12; an empty box gives 0, which matches a
                        ' row only if one has id 0.
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Uses the same mode gate as Edit. The picked row is deleted without a prompt and outside
        ' any Try.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from m_frame_names where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The "000" format pads the returned number, so 12 becomes "012", and the next line turns
        ' that into the code "F012".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_frame_names", Connnayan_hospital, Nothing), "000")
        ' The next code is proposed as "F" and the next id, as the default frames F001 to F005.
        txtFrameCode.Text = "F" & txtRecordID.Text
        ' The widths below assume at least three columns, the same three subitems the selection
        ' handler reads.
        MCP_CE.Fill_ListView(STRSQL.m_frame_names(Nothing), "Record ID", lv_m_frame_names, Connnayan_hospital)
        With lv_m_frame_names
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 250
        End With
    End Sub

    Private Sub lv_m_frame_names_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_frame_names.SelectedIndexChanged
        ' ListView raises this event on deselection as well, for example when switching rows, so
        ' an empty selection is skipped.
        If lv_m_frame_names.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_frame_names.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtFrameCode.Text = Item.SubItems(1).Text
            txtFrameName.Text = Item.SubItems(2).Text
        End If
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
        Me.Close()
    End Sub

    Private Sub txtFrameCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameCode.KeyPress
        ' Keys.Enter is character 13. This only moves focus to the name box; e.Handled is left
        ' unset.
        If e.KeyChar = ChrW(Keys.Enter) Then txtFrameName.Focus()
    End Sub

    Function Check_txtFrameCode() As Boolean
        ' Text of only spaces counts as filled; String.Empty clears the error mark.
        If txtFrameCode.Text.Length > 0 Then
            err1.SetError(txtFrameCode, String.Empty)
            Return True
        Else
            err1.SetError(txtFrameCode, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtFrameName() As Boolean
        If txtFrameName.Text.Length > 0 Then
            err1.SetError(txtFrameName, String.Empty)
            Return True
        Else
            err1.SetError(txtFrameName, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' AndAlso stops after the first failure, so when the code is empty the name check never
        ' runs and its error mark is not refreshed.
        Return Check_txtFrameCode() AndAlso Check_txtFrameName()
    End Function
End Class
