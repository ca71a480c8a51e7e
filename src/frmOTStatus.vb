Imports System.Data.SqlServerCe

Public Class frmOTStatus
    ''' <summary>
    ''' The one connection shared by every handler on this form. Each write opens it only if it is
    ''' closed and closes it right after.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmOTStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' The insert does not supply id, so the number shown in txtRecordID is only the
            ' GetMaxIDPlus1 preview. The same status text can be added more than once.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into m_ot_status(ot_status) Values (@ot_status)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@ot_status", txtOTStatus.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' The mode is set only by picking a row in lv_m_ot_status, so Edit does nothing until
            ' a row is picked.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_ot_status  SET  ot_status= @ot_status where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@ot_status", txtOTStatus.Text)
                        ' Val turns the padded display value back into an integer, for example
                        ' "003" into 3.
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
        ' Unlike Edit, Delete does not run Validate_Entry, so it works even when txtOTStatus has
        ' been emptied.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from m_ot_status where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The preview is the highest id plus one, padded to three digits. For example, a highest
        ' id of 12 shows "013".
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "m_ot_status", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.m_ot_status(Nothing), "Record ID", lv_m_ot_status, Connnayan_hospital)
        With lv_m_ot_status
            ' Column 0 is the id and column 1 is the status text, matching the SubItems read in
            ' lv_m_ot_status_SelectedIndexChanged.
            .Columns(0).Width = 60
            .Columns(1).Width = 350
        End With
    End Sub

    Private Sub lv_m_ot_status_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_ot_status.SelectedIndexChanged
        ' An empty selection, as happens while moving between rows, is ignored.
        If lv_m_ot_status.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_ot_status.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtOTStatus.Text = Item.SubItems(1).Text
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

    Function Check_txtOTStatus() As Boolean
        Dim passed As Boolean = False
        ' Any non-empty text passes, including spaces only.
        If txtOTStatus.Text.Length > 0 Then
            err1.SetError(txtOTStatus, String.Empty)
            passed = True
        Else
            err1.SetError(txtOTStatus, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' With a single check, the result is simply Check_txtOTStatus's result.
        If Check_txtOTStatus() = False Then Return False
        Return True
    End Function
End Class
