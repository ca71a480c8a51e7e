' Records phone follow-ups for patients in the SQL Server Compact table t_patient_followup. A
' patient is picked from the search list lvPatientList, which copies the MRD number and name into
' the entry fields. The follow-up grid shows the records for the date in dtpFollowupDate, and
' selecting a row loads it and sets lbl_Mode to "Edit / Delete". That label's text is what lets
' the Edit and Delete buttons act, and Refresh_LV sets it back to "Add". Every query uses the one
' connection field, and Validate_Entry must pass before any write.
Imports System.Data.SqlServerCe

Public Class frmPatientFollowup
    ''' <summary>
    ''' Built once per form from MCP.cn() and passed to every helper call, so all reads and writes
    ''' on this form share it.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())


    Private Sub frmPatientFollowup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date goes as text in "dd MMM yyyy" with the invariant culture (two-digit day,
        ' English month abbreviation, four-digit year), so the month name does not change with the
        ' machine's culture.
        clsLV.Patient_Records(dtpFollowupDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lvPatientList, Connnayan_hospital)
        ' Refresh_LV runs before the combo is filled, so the form starts in Add mode with a record
        ' ID shown.
        Refresh_LV()
        ' The combo is filled from t_employee_list by emp_id and emp_name, with an empty filter
        ' argument.
        Fill_Combo(cmbFollowupBy, "emp_id", "emp_name", "t_employee_list", "", Connnayan_hospital)
    End Sub

    Private Sub btn_Add_Click(sender As Object, e As EventArgs) Handles btn_Add.Click
        Try
            ' When validation fails nothing is saved, and the first empty required field gets an
            ' error icon.
            If Validate_Entry() = True Then
                Dim cmdInsert As New SqlCeCommand
                With cmdInsert
                    ' id is not among the inserted columns, so the number shown in txtRecordID is
                    ' not written by this insert.
                    .CommandText = "Insert into t_patient_followup(mrd_no, patient_name, " & _
                    "followup_date, followup_by, call_details, next_followup_date, status," & _
                    " remarks) Values (@mrd_no, @patient_name, @followup_date, @followup_by, " & _
                    "@call_details, @next_followup_date, @status, @remarks)"
                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@mrd_no", txtMrdNo.Text)
                        .AddWithValue("@patient_name", txtPatientName.Text)
                        .AddWithValue("@followup_date", dtpFollowupDate.Value)
                        ' The combo's Text is stored, so whatever was typed or shown in it is
                        ' saved, not a separate selected value.
                        .AddWithValue("@followup_by", cmbFollowupBy.Text)
                        .AddWithValue("@call_details", txtCallDetails.Text)
                        ' Value is always a date even when the picker's check box is unchecked, so
                        ' an unchecked picker stores no next follow-up date.
                        .AddWithValue("@next_followup_date", If(dtpNextFollowupDate.Checked, CObj(dtpNextFollowupDate.Value), DBNull.Value))
                        .AddWithValue("@status", cmbStatus.Text)
                        .AddWithValue("@remarks", txtRemarks.Text)
                    End With
                    ' Open is only called when closed because SqlCeConnection.Open throws on a
                    ' connection that is already open.
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    .ExecuteNonQuery()
                    ' If ExecuteNonQuery throws, control jumps to the Catch and this Close is not
                    ' reached; the state check above then skips Open on the next attempt.
                    Connnayan_hospital.Close()
                    MsgBox("Record Save")
                    ' Refresh_LV runs after ClearAll, so the mode label and record ID it sets are
                    ' the values left on the form.
                    ClearAll(Me)
                    Refresh_LV()
                End With

            End If
        Catch ex As Exception
            ' Shows the message followed by the full exception text, including the stack trace.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        Try
            ' In Add mode a click does nothing; only selecting a grid row switches the form to
            ' this mode.
            If (lbl_Mode.Text = "Edit / Delete") Then
                If (Validate_Entry() = True) Then
                    Dim cmdUpdate As New SqlCeCommand
                    With cmdUpdate
                        ' Val reads the leading digits of the record ID text, so "007" becomes 7
                        ' and text with no leading digits becomes 0.
                        .CommandText = "UPDATE t_patient_followup " & _
                        " SET  mrd_no= @mrd_no, patient_name= @patient_name, followup_date= @followup_date, " & _
                        "followup_by= @followup_by, call_details= @call_details, " & _
                        "next_followup_date= @next_followup_date, status= @status, remarks= @remarks" & _
                        " where  id = " & Val(txtRecordID.Text) & ""
                        .Connection = Connnayan_hospital
                        With .Parameters
                            .AddWithValue("@mrd_no", txtMrdNo.Text)
                            .AddWithValue("@patient_name", txtPatientName.Text)
                            .AddWithValue("@followup_date", dtpFollowupDate.Value)
                            .AddWithValue("@followup_by", cmbFollowupBy.Text)
                            .AddWithValue("@call_details", txtCallDetails.Text)
                            .AddWithValue("@next_followup_date", If(dtpNextFollowupDate.Checked, CObj(dtpNextFollowupDate.Value), DBNull.Value))
                            .AddWithValue("@status", cmbStatus.Text)
                            .AddWithValue("@remarks", txtRemarks.Text)
                        End With

                        If Connnayan_hospital.State = ConnectionState.Closed Then
                            Connnayan_hospital.Open()
                        End If
                        .ExecuteNonQuery()
                        Connnayan_hospital.Close()
                        MsgBox("Record updated successfully.")
                        ClearAll(Me)
                        Refresh_LV()
                    End With

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' All required fields must pass validation even though only the record ID is used by the
    ''' delete, and this handler has no Try block around the query.
    ''' </summary>
    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        If (lbl_Mode.Text = "Edit / Delete") Then
            If (Validate_Entry() = True) Then
                ' The same Val conversion as in Edit picks the row, so "012" deletes id 12.
                ExcuteQuery("delete from t_patient_followup " & _
                            "where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)

                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to Add mode, shows the next record ID and reloads the grid for the chosen
    ''' follow-up date; the Add, Edit, Delete, Refresh and Cancel paths all end here.
    ''' </summary>
    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The "000" format pads to at least three digits: 7 shows as "007", while 1234 stays
        ' "1234".
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_patient_followup", Connnayan_hospital, Nothing), "000")
        ' SQL Server style 106 writes a date as "dd mon yyyy", which matches the .NET invariant
        ' "dd MMM yyyy" string, so the comparison matches the whole day whatever the stored time
        ' is.
        Fill_ListView(STRSQL.t_patient_followup(" where CONVERT(nvarchar(15), a.followup_date, 106) = '" _
                          & Me.dtpFollowupDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), _
               "Record ID", lv_t_patient_followup, Connnayan_hospital)
        ' The grid must have at least nine columns here, or Columns(8) throws
        ' ArgumentOutOfRangeException.
        With lv_t_patient_followup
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
    End Sub

    Private Sub lv_t_patient_followup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lv_t_patient_followup.SelectedIndexChanged
        If lv_t_patient_followup.SelectedItems.Count <> 0 Then
            ' Indexes follow the column order of the follow-up query. Column 3 is not read
            ' back, so the follow-up date picker keeps its current value and an update writes that.
            Dim nextDate As Date
            With lv_t_patient_followup.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                ' The ID text is kept as shown and turned into a number by Val only when Edit or
                ' Delete builds its WHERE clause.
                txtRecordID.Text = .SubItems(0).Text
                txtMrdNo.Text = .SubItems(1).Text
                txtPatientName.Text = .SubItems(2).Text
                cmbFollowupBy.Text = .SubItems(4).Text
                txtCallDetails.Text = .SubItems(5).Text
                ' TryParse uses the current culture; an empty or unreadable cell leaves the picker
                ' unchecked, which a save then stores as DBNull.
                If Date.TryParse(.SubItems(6).Text, nextDate) Then
                    dtpNextFollowupDate.Value = nextDate
                    dtpNextFollowupDate.Checked = True
                Else
                    dtpNextFollowupDate.Checked = False
                End If
                cmbStatus.Text = .SubItems(7).Text
                txtRemarks.Text = .SubItems(8).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    ''' <summary>
    ''' Does the same as Refresh: clears the entries and returns to Add mode.
    ''' </summary>
    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Enter handlers move focus through the fields in entry order: MRD number, name, follow-up
    ''' date, by, call details, next date, status, remarks.
    ''' </summary>
    Private Sub txtMrdNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMrdNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPatientName.Focus()
        End If
    End Sub

    Private Sub txtPatientName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPatientName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            dtpFollowupDate.Focus()
        End If
    End Sub

    Private Sub dtpFollowupDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtpFollowupDate.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbFollowupBy.Focus()
        End If
    End Sub
    Private Sub cmbFollowupBy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbFollowupBy.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCallDetails.Focus()
        End If
    End Sub
    Private Sub txtCallDetails_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCallDetails.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            dtpNextFollowupDate.Focus()
        End If
    End Sub
    Private Sub dtpNextFollowupDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtpNextFollowupDate.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbStatus.Focus()
        End If
    End Sub
    Private Sub cmbStatus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbStatus.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRemarks.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Remarks is the last field in the chain, so Enter here does not move focus.
    ''' </summary>
    Private Sub txtRemarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRemarks.KeyPress

    End Sub


    ''' <summary>
    ''' Only the length is checked, so a field holding just spaces passes; a pass clears any earlier
    ''' error icon on the field.
    ''' </summary>
    Function Check_txtMrdNo() As Boolean
        Dim s As Integer
        s = txtMrdNo.Text.Length
        If s > 0 Then
            err1.SetError(txtMrdNo, String.Empty)
            Return True
        Else
            err1.SetError(txtMrdNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtPatientName() As Boolean
        Dim s As Integer
        s = txtPatientName.Text.Length
        If s > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        Else
            err1.SetError(txtPatientName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbFollowupBy() As Boolean
        Dim s As Integer
        s = cmbFollowupBy.Text.Length
        If s > 0 Then
            err1.SetError(cmbFollowupBy, String.Empty)
            Return True
        Else
            err1.SetError(cmbFollowupBy, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtCallDetails() As Boolean
        Dim s As Integer
        s = txtCallDetails.Text.Length
        If s > 0 Then
            err1.SetError(txtCallDetails, String.Empty)
            Return True
        Else
            err1.SetError(txtCallDetails, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbStatus() As Boolean
        Dim s As Integer
        s = cmbStatus.Text.Length
        If s > 0 Then
            err1.SetError(cmbStatus, String.Empty)
            Return True
        Else
            err1.SetError(cmbStatus, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks stop at the first failure. With name and status both empty, only the name gets an
    ''' icon, and the later fields keep whatever icon they already had.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtMrdNo() Then
            If Check_txtPatientName() Then
                If Check_cmbFollowupBy() Then
                    If Check_txtCallDetails() Then
                        If Check_cmbStatus() = True Then
                            Return True
                        Else : Return False
                        End If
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
    ''' Each keystroke reloads the patient list with an exact match on mrd_no; single quotes are
    ''' doubled, so a'b is sent as a''b.
    ''' </summary>
    Private Sub txtS_MRDNo_TextChanged(sender As Object, e As EventArgs) Handles txtS_MRDNo.TextChanged
        Fill_ListView(t_patient(" where a.mrd_no = '" & Replace(txtS_MRDNo.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub txtS_MobileNo_TextChanged(sender As Object, e As EventArgs) Handles txtS_MobileNo.TextChanged
        ' This is an exact match, so a partly typed number lists nothing until it equals a stored
        ' contact_no.
        Fill_ListView(t_patient(" where a.contact_no = '" & Replace(txtS_MobileNo.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub


    Private Sub txtS_patientName_TextChanged(sender As Object, e As EventArgs) Handles txtS_patientName.TextChanged
        ' With % on both sides this is a substring match, so an empty box matches every patient
        ' whose name is not null.
        Fill_ListView(t_patient(" where a.patient_name Like '%" & Replace(txtS_patientName.Text, "'", "''") & "%'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub dtpS_EntryDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpS_EntryDate.ValueChanged
        ' Lists patients by entry date through the same call and date format that Load uses.
        clsLV.Patient_Records(dtpS_EntryDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lvPatientList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Indexes 6 and 7 follow the patient list's column layout. Only the MRD number and name are
    ''' copied and lbl_Mode is left unchanged, so in Edit mode Edit then updates the selected
    ''' follow-up row with this patient.
    ''' </summary>
    Private Sub lvPatientList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPatientList.SelectedIndexChanged
        If lvPatientList.SelectedItems.Count <> 0 Then
            With lvPatientList.SelectedItems(0)
                txtMrdNo.Text = .SubItems(6).Text
                txtPatientName.Text = .SubItems(7).Text
            End With
        End If
    End Sub
End Class
