Imports System.Data.SqlServerCe
''' <summary>
''' Records meetings in t_meeting_details and lists only those on the day chosen in dtpMeetingDate.
''' The picker's date is both the list filter and the date that add and edit store.
''' </summary>
Public Class frmMeetingDetails

    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    Private Sub frmMeetingDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first reload lists the meetings on the picker's initial date and sets "Add" mode.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' The subject and summary are required. The time period and participants may be left
            ' empty.
            If Validate_Entry() Then
                Dim sqlcmd As New SqlCeCommand
                sqlcmd.CommandText = "Insert into t_meeting_details" _
                                & "(meeting_date, meeting_subject, time_period, participants, meeting_summary) " _
                                & "Values (@meeting_date, @meeting_subject, @time_period, @participants, @meeting_summary)"
                sqlcmd.Connection = Connnayan_hospital
                With sqlcmd.Parameters
                    ' The picker's Value is a full date and time, so the stored meeting carries
                    ' the picker's time as well as its day.
                    .AddWithValue("@meeting_date", dtpMeetingDate.Value)
                    .AddWithValue("@meeting_subject", txtSubject.Text)
                    .AddWithValue("@time_period", txtTimePeriod.Text)
                    .AddWithValue("@participants", txtParticipants.Text)
                    .AddWithValue("@meeting_summary", txtMeetingSummary.Text)
                End With
                ' The connection is opened only if it is closed, which also covers one left open
                ' by an earlier failure.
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
            ' A failure shows the message and full exception text, and the typed values stay
            ' because the clear and reload are skipped.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit acts only after a listed meeting was picked.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim sqlcmd As New SqlCeCommand
                    sqlcmd.CommandText = "UPDATE t_meeting_details  SET  meeting_date= @meeting_date, meeting_subject= @meeting_subject, time_period= @time_period, participants= @participants, meeting_summary= @meeting_summary where  id = @id"
                    sqlcmd.Connection = Connnayan_hospital
                    With sqlcmd.Parameters
                        .AddWithValue("@meeting_date", dtpMeetingDate.Value)
                        .AddWithValue("@meeting_subject", txtSubject.Text)
                        .AddWithValue("@time_period", txtTimePeriod.Text)
                        .AddWithValue("@participants", txtParticipants.Text)
                        .AddWithValue("@meeting_summary", txtMeetingSummary.Text)
                        ' CInt without Val turns "007" into 7, but it throws on empty or
                        ' non-numeric text. The Catch below then shows that error instead of
                        ' updating.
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
            ' Deleting also requires the subject and summary boxes to have text, so a picked
            ' meeting whose boxes were emptied is not deleted until they are filled again.
            If Validate_Entry() Then
                Dim cmd As New SqlCeCommand("delete from t_meeting_details where id = @id", Connnayan_hospital)
                ' Unlike the edit, this uses Val, so odd text gives 0 instead of throwing.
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
    ''' Lists the meetings of the date in dtpMeetingDate, matched by day.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next id is padded to three digits, for example 27 shows as 027.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_meeting_details", Connnayan_hospital, Nothing), "000")
        ' Style 106 turns the stored date into day, abbreviated month and year text, and the
        ' invariant "dd MMM yyyy" format gives the picker's date in the same shape with English
        ' month names whatever the PC's culture. Rows therefore match on the calendar day
        ' regardless of their time.
        MCP_CE.Fill_ListView(STRSQL.t_meeting_details(" where CONVERT(nvarchar(15), a.meeting_date, 106) = '" + dtpMeetingDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'"), "Record ID", lv_t_meeting_details, Connnayan_hospital)
        With lv_t_meeting_details
            ' Six columns are sized, in the order listed in the selection handler's comment.
            .Columns(0).Width = 60
            .Columns(1).Width = 90
            .Columns(2).Width = 150
            .Columns(3).Width = 80
            .Columns(4).Width = 120
            .Columns(5).Width = 200
        End With
    End Sub

    Private Sub lv_t_meeting_details_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_meeting_details.SelectedIndexChanged
        ' The event fires on deselection as well, so the count check guards SelectedItems(0).
        If lv_t_meeting_details.SelectedItems.Count <> 0 Then
            With lv_t_meeting_details.SelectedItems(0)
                ' Column order of the t_meeting_details query: 0 id, 1 date, 2 subject, 3 time
                ' period, 4 participants, 5 summary.
                lbl_Mode.Text = "Edit / Delete"
                txtRecordID.Text = .SubItems(0).Text
                ' Column 1, the date, is not copied back. Every listed row already has the
                ' picker's day, so an edit keeps that day, but it saves the picker's time.
                txtSubject.Text = .SubItems(2).Text
                txtTimePeriod.Text = .SubItems(3).Text
                txtParticipants.Text = .SubItems(4).Text
                txtMeetingSummary.Text = .SubItems(5).Text
            End With
        End If
    End Sub

    Private Sub dtpMeetingDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMeetingDate.ValueChanged
        ' Changing the date reloads the list and puts the form back into "Add" mode. The boxes
        ' keep their text, so Add would save it under the new day.
        Refresh_LV()
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Clearing before the reload leaves only the proposed id and the meetings of the current
        ' date.
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Cancel drops a picked meeting and returns to "Add" mode.
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Close()
    End Sub

    Function Check_Required(ByVal ctl As Control) As Boolean
        ' This works for any control through its Text property. Spaces count as text, so a box of
        ' blanks passes.
        If ctl.Text.Length > 0 Then
            err1.SetError(ctl, String.Empty)
            Return True
        Else
            err1.SetError(ctl, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' The subject is checked before the summary. While the subject is empty, the summary's
        ' icon is not updated.
        If Check_Required(txtSubject) = False Then Return False
        If Check_Required(txtMeetingSummary) = False Then Return False
        Return True
    End Function
End Class
