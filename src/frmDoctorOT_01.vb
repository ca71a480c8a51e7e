' Records a doctor's chamber examination for a patient and lists the examinations stored in
' t_dchamber for the day chosen in dtpDate. Picking a waiting patient in lvPatientList fills the
' identity fields, keeps their enquiry date and proposes a serial. Add then inserts the record and
' moves that patient's status from the optometrist step to the doctor step. Picking a stored
' record in lv_t_dchamber reloads every field and sets lbl_Mode to "Edit / Delete", which Edit and
' Delete require. Investigation_List and Advice_List write the two lists as numbered lines, and
' the selection handler parses them back, so the two sides must keep the same format.
Imports System.Data.SqlServerCe
Imports System.Text
Public Class frmDoctorOT_01
    ''' <summary>
    ''' All queries on the form share this one connection. Add and Edit open it only when it is
    ''' closed and close it after their commands; the list helpers receive it as an argument.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
    ''' <summary>
    ''' The enquiry date (style 106 text) of the registration picked in lvPatientList.
    ''' </summary>
    Dim Patient_Enquiry_Date As String

    ''' <summary>
    ''' Returns the form to Add mode and reloads both lists for the date in dtpDate. Load, Refresh,
    ''' Cancel, No-print after Add, Edit and Delete all call it.
    ''' </summary>
    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"

        ' A numeric result is padded to at least three digits, so 7 shows as "007", and
        ' Convert.ToInt32 in Edit reads it back as 7. The insert in Add does not write an id
        ' column, so in Add mode this box is only shown to the user.
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_dchamber", Me.Connnayan_hospital, Nothing), "000")
        ' SQL style 106 and the .NET "dd MMM yyyy" string must produce identical text (day,
        ' abbreviated month, four-digit year) for this equality to match. The .NET side uses the
        ' invariant culture's month names, as style 106 does.
        Fill_ListView(
            STRSQL.t_dchamber(" where CONVERT(nvarchar(15), a.exm_date, 106)  = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"
                              ), "Record ID", Me.lv_t_dchamber, Me.Connnayan_hospital)
        ' Indexes 0 to 17 mean the query must return at least 18 columns. These are the same
        ' positions the record selection handler reads as subitems.
        With lv_t_dchamber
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
            .Columns(12).Width = 100
            .Columns(13).Width = 100
            .Columns(14).Width = 100
            .Columns(15).Width = 100
            .Columns(16).Width = 100
            .Columns(17).Width = 100

        End With

        ' The extra filter shows only patients whose status is still the optometrist step. Once
        ' Add sets their status to the doctor step, they drop off this list on the next refresh.
        clsLV.Patient_Records(
            dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture),
            " and current_status in ('Step II - Optometrist')",
            Me.lvPatientList, Me.Connnayan_hospital
            )

        ' Emptied so that advice and investigations reloaded from a previously picked record are
        ' not carried into the next Add.
        Me.lvAdviceList.Items.Clear()
        Me.lvInvestigationList.Items.Clear()


    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Cancel does exactly the same as Refresh: it clears every control, then reloads the lists
        ' in Add mode.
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

    Private Sub dtpDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpDate.KeyPress
        ' Enter moves focus along the entry order: date, MRD number, patient name, doctor, serial,
        ' in time and so on, each handler passing to the next field.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtMRDNo.Focus()
        End If

    End Sub

    Private Sub txtMRDNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRDNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtPatientName.Focus()
        End If
    End Sub

    Private Sub txtPatientName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPatientName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.cmbDoctorName.Focus()
        End If
    End Sub

    Private Sub cmbDoctorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDoctorName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtSerial.Focus()
        End If
    End Sub

    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerial.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtInTime.Focus()
        End If
        ' Enter is handled first. Then any key that is neither a digit nor a control character is
        ' swallowed, so typing "1a2" leaves "12". Enter and Backspace pass because they are
        ' control characters.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtInTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInTime.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtFounds.Focus()
        End If
    End Sub

    Private Sub txtFounds_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtDisc.Focus()
        End If
    End Sub

    Private Sub txtDisc_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCDR.Focus()
        End If
    End Sub

    Private Sub txtCDR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtMacula.Focus()
        End If
    End Sub

    Private Sub txtMacula_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtVessels.Focus()
        End If
    End Sub

    Private Sub txtVessels_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtPeriphery.Focus()
        End If
    End Sub

    Private Sub txtPeriphery_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    ''' <summary>
    ''' Sets the Tab order along the same entry order as the Enter handlers, from the date through
    ''' to the remarks.
    ''' </summary>
    Public Sub Reset_Tab_Index()
        Me.dtpDate.TabIndex = 0
        Me.txtMRDNo.TabIndex = 1
        Me.txtPatientName.TabIndex = 2
        Me.cmbDoctorName.TabIndex = 3
        Me.cmbDoctorName.TabIndex = 4
        Me.txtSerial.TabIndex = 5
        Me.txtInTime.TabIndex = 6
        Me.txtFounds.TabIndex = 7
        Me.txtDisc.TabIndex = 8
        Me.txtCDR.TabIndex = 9
        Me.txtMacula.TabIndex = 10
        Me.txtVessels.TabIndex = 11
        Me.txtPeriphery.TabIndex = 12
        Me.txtInvestigation.TabIndex = 13
        Me.cmbOTRequire.TabIndex = 14
        Me.txtRemarks.TabIndex = 15


    End Sub


    ''' <summary>
    ''' Each required check clears err1's message on its control and returns True when the text is
    ''' non-empty. Otherwise it shows "This field is required." and returns False.
    ''' </summary>
    Public Function Check_dtpDate() As Boolean
        Dim mylen As Integer = dtpDate.Text.Length()
        If mylen > 0 Then
            err1.SetError(dtpDate, String.Empty)
            Return True
        Else
            err1.SetError(dtpDate, "This field is required.")
            Return False
        End If
    End Function


    Public Function Check_txtMRDNo() As Boolean

        Dim mylen As Integer = txtMRDNo.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtMRDNo, String.Empty)
            Return True
        Else
            err1.SetError(txtMRDNo, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtPatientName() As Boolean

        Dim mylen As Integer = txtPatientName.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        Else
            err1.SetError(txtPatientName, "This field is required.")
            Return False
        End If
    End Function

    Public Function Check_cmbDoctorName() As Boolean

        Dim mylen As Integer = cmbDoctorName.Text.Length()

        If mylen > 0 Then
            err1.SetError(cmbDoctorName, String.Empty)
            Return True
        Else
            err1.SetError(cmbDoctorName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtSerial() As Boolean

        Dim mylen As Integer = txtSerial.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtSerial, String.Empty)
            Return True
        Else
            err1.SetError(txtSerial, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtInTime() As Boolean

        Dim mylen As Integer = txtInTime.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtInTime, String.Empty)
            Return True
        Else
            err1.SetError(txtInTime, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Optional field: both branches return True. A non-empty value clears any err1 message, but an
    ''' empty one never sets one. Disc, CDR, Macula, Vessels and Periphery follow the same pattern.
    ''' </summary>
    Public Function Check_txtFounds() As Boolean

        Dim mylen As Integer = txtFounds.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtFounds, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    Public Function Check_txtDisc() As Boolean

        Dim mylen As Integer = txtDisc.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtDisc, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    Public Function Check_txtCDR() As Boolean

        Dim mylen As Integer = txtCDR.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtCDR, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    Public Function Check_txtMacula() As Boolean

        Dim mylen As Integer = txtMacula.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtMacula, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    Public Function Check_txtVessels() As Boolean

        Dim mylen As Integer = txtVessels.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtVessels, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    Public Function Check_txtPeriphery() As Boolean

        Dim mylen As Integer = txtPeriphery.Text.Length()

        If mylen > 0 Then
            err1.SetError(txtPeriphery, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Runs the checks in order and stops at the first False. Only the first empty required field
    ''' (date, MRD number, patient name, doctor, serial or in time) gets a message, and fields after
    ''' it are not checked on that pass.
    ''' </summary>
    Public Function Validate_Entry() As Boolean

        If Check_dtpDate() = True Then
            If Check_txtMRDNo() = True Then
                If Check_txtPatientName() = True Then
                    If Check_cmbDoctorName() = True Then
                        If Check_cmbDoctorName() = True Then
                            If Check_txtSerial() = True Then
                                If Check_txtInTime() = True Then
                                    If Check_txtFounds() = True Then
                                        If Check_txtDisc() = True Then
                                            If Check_txtCDR() = True Then
                                                If Check_txtMacula() = True Then
                                                    If Check_txtVessels() = True Then
                                                        If Check_txtPeriphery() = True Then
                                                            Return True
                                                        Else
                                                            Return False
                                                        End If
                                                    Else
                                                        Return False
                                                    End If
                                                Else
                                                    Return False
                                                End If
                                            Else
                                                Return False
                                            End If
                                        Else
                                            Return False
                                        End If
                                    Else
                                        Return False
                                    End If
                                Else
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Private Sub lv_t_dchamber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_t_dchamber.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, so an empty selection
        ' exits before SelectedItems(0) is read.
        If lv_t_dchamber.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim lvlist As ListViewItem = lv_t_dchamber.SelectedItems(0)
        lbl_Mode.Text = "Edit / Delete"
        txtRecordID.Text = lvlist.SubItems(0).Text
        ' The grid's date text is parsed with the current culture, so the column's display format
        ' must be one that culture can read.
        dtpDate.Value = Convert.ToDateTime(lvlist.SubItems(1).Text)
        ' Setting Text selects a combo item only when one matches this name. Add and Edit read the
        ' doctor id and name from SelectedItem, not from the typed text.
        cmbDoctorName.Text = lvlist.SubItems(3).Text
        txtSerial.Text = lvlist.SubItems(4).Text
        txtMRDNo.Text = lvlist.SubItems(5).Text
        txtPatientName.Text = lvlist.SubItems(6).Text
        txtInTime.Text = lvlist.SubItems(7).Text
        txtFounds.Text = lvlist.SubItems(8).Text
        txtDisc.Text = lvlist.SubItems(9).Text
        txtCDR.Text = lvlist.SubItems(10).Text
        txtMacula.Text = lvlist.SubItems(11).Text
        txtVessels.Text = lvlist.SubItems(12).Text
        txtPeriphery.Text = lvlist.SubItems(13).Text
        Me.lvInvestigationList.Items.Clear()
        ' Investigation_List writes each entry as "n. text" plus a line break, which may be a
        ' carriage return, a line feed or both, so the split is at either. The text after the
        ' first ". " is reloaded, so "1. OCT" reloads as "OCT" and a period in the text stays.
        Dim oInvestigationList() As String = lvlist.SubItems(14).Text.Split(CChar(vbCr), CChar(vbLf))
        Dim lv As String() = Nothing
        For Each item As String In oInvestigationList
            lv = item.Split(New String() {". "}, 2, StringSplitOptions.None)
            ' Splitting at both vbCr and vbLf leaves an empty string between each pair and after
            ' the last line. Such pieces have no ". " and yield one part, so they are skipped.
            ' Add_Investigation_To_List also drops any text of two characters or fewer.
            If lv.Length() = 2 Then Add_Investigation_To_List(lv(1))

        Next

        cmbOTRequire.Text = lvlist.SubItems(15).Text

        Me.lvAdviceList.Items.Clear()
        ' Advice text is parsed the same way as the investigation list above.
        Dim oItemList() As String = lvlist.SubItems(16).Text.Split(CChar(vbCr), CChar(vbLf))
        Dim listAdvice As String() = Nothing
        For Each item As String In oItemList
            listAdvice = item.Split(New String() {". "}, 2, StringSplitOptions.None)
            If listAdvice.Length() = 2 Then Add_Item_To_List(listAdvice(1))

        Next

        ' Subitem 17 is the last column sized in Refresh_LV. Subitem 2 is not loaded into any
        ' control.
        txtRemarks.Text = lvlist.SubItems(17).Text


    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        ' Any exception from validation, the cast of the doctor item or either command is caught
        ' below and shown in a message box.
        Try
            If Me.Validate_Entry = True Then

                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into t_dchamber(exm_date, mrd_no, patient_name, doctor_id, doctor_name, serial, in_time, founds, disc, cdr, macula, vessels, periphery, investigation, ot_require, advice, remarks) Values (@exm_date, @mrd_no, @patient_name, @doctor_id, @doctor_name, @serial, @in_time, @founds, @disc, @cdr, @macula, @vessels, @periphery, @investigation, @ot_require, @advice,@remarks)"
                cmd.Connection = Me.Connnayan_hospital
                With cmd.Parameters
                    ' Stores the full DateTimePicker value, time of day included. Refresh_LV
                    ' compares only the style 106 day text, so the time does not affect which day
                    ' lists the row.
                    .AddWithValue("@exm_date", dtpDate.Value)
                    .AddWithValue("@mrd_no", txtMRDNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    ' The cast requires the combo's items to be KeyValuePair(Of String, String).
                    ' Key is saved as doctor_id and Value as doctor_name.
                    .AddWithValue("@doctor_id", CType(cmbDoctorName.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@doctor_name", CType(cmbDoctorName.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@serial", txtSerial.Text)
                    .AddWithValue("@in_time", txtInTime.Text)
                    .AddWithValue("@founds", txtFounds.Text)
                    .AddWithValue("@disc", txtDisc.Text)
                    .AddWithValue("@cdr", txtCDR.Text)
                    .AddWithValue("@macula", txtMacula.Text)
                    .AddWithValue("@vessels", txtVessels.Text)
                    .AddWithValue("@periphery", txtPeriphery.Text)
                    ' Both lists are saved as one text value each, for example "1. OCT" plus a
                    ' line break and "2. Fields" plus a line break.
                    .AddWithValue("@investigation", Investigation_List())
                    .AddWithValue("@ot_require", cmbOTRequire.Text)
                    .AddWithValue("@advice", Advice_List())
                    .AddWithValue("@remarks", txtRemarks.Text)


                End With

                ' The state check lets this run whether or not the connection was left open, for
                ' example when an exception skipped the Close below on an earlier call.
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                    Me.Connnayan_hospital.Open()
                End If
                ' The insert and the status update below are separate commands. If the update
                ' throws, the inserted row is already stored.
                cmd.ExecuteNonQuery()

                ' Moving the patient to 'Step III - Doctor' takes them off the list on the next
                ' Refresh_LV, which shows only 'Step II - Optometrist'. The match uses the MRD
                ' number and the enquiry day of the picked registration.
                cmd = New SqlCeCommand("Update t_patient SET  current_status = 'Step III - Doctor' where mrd_no = @mrd_no and CONVERT(nvarchar(15), enquiry_date, 106) = @enquiry_date", Me.Connnayan_hospital)
                cmd.Parameters.AddWithValue("@mrd_no", txtMRDNo.Text)
                cmd.Parameters.AddWithValue("@enquiry_date", Patient_Enquiry_Date)
                cmd.ExecuteNonQuery()

                Me.Connnayan_hospital.Close()
                ' With YesNo only these two results are possible. Yes prints through Fill_Param,
                ' which closes this form. No clears the form and reloads it for the next entry.
                Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.Yes
                        Fill_Param()
                    Case MsgBoxResult.No
                        ClearAll(Me)
                        Refresh_LV()
                End Select

            End If


        Catch ex As Exception
            ' Shows the short message followed by the full exception text, including the stack
            ' trace.
            MsgBox(ex.Message + ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Fills positions 0 to 3 of frmPreview's parameter list with the report name, MRD number, date
    ''' and patient name, then shows the preview. The current form closes, so its fields are not
    ''' cleared here.
    ''' </summary>
    Public Sub Fill_Param() ' Sub for filling records to Report form

        'Feed Records
        frmPreview.lvParm.Items.Clear() ' Clear List
        clsCRPT.Fill_Param(0, "Report Name", "Doctor Chember") ' Report Name
        clsCRPT.Fill_Param(1, "MRD No", txtMRDNo.Text)
        clsCRPT.Fill_Param(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture)) ' Date
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        'Close Me
        frmPreview.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds one line per advice row as "serial. text" using AppendLine, so every line, including
    ''' the last, ends with Environment.NewLine. An empty list gives an empty string. On reload the
    ''' serials are stripped and the rows renumbered 1 to n.
    ''' </summary>
    Public Function Advice_List() As String
        Dim aList As New StringBuilder
        For i = 0 To lvAdviceList.Items.Count - 1
            aList.AppendLine(lvAdviceList.Items(i).SubItems(0).Text & ". " & lvAdviceList.Items(i).SubItems(1).Text)
        Next
        Return aList.ToString
    End Function

    ''' <summary>
    ''' Same format as Advice_List, applied to the investigation rows.
    ''' </summary>
    Public Function Investigation_List() As String
        Dim aList As New StringBuilder
        For i = 0 To lvInvestigationList.Items.Count - 1
            aList.AppendLine(lvInvestigationList.Items(i).SubItems(0).Text & ". " & lvInvestigationList.Items(i).SubItems(1).Text)
        Next
        Return aList.ToString
    End Function
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only runs after a stored record was picked, since that is the only place lbl_Mode is
            ' set to "Edit / Delete". Every other state silently does nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Me.Validate_Entry = True Then


                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE t_dchamber  SET  exm_date= @exm_date, mrd_no= @mrd_no, patient_name= @patient_name, doctor_id= @doctor_id, doctor_name= @doctor_name, serial= @serial, in_time= @in_time, founds= @founds, disc= @disc, cdr= @cdr, macula= @macula, vessels= @vessels, periphery= @periphery, investigation= @investigation, ot_require= @ot_require, advice= @advice, remarks= @remarks where  id = @id"
                    cmd.Connection = Me.Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@exm_date", dtpDate.Value)
                        .AddWithValue("@mrd_no", txtMRDNo.Text)
                        .AddWithValue("@patient_name", txtPatientName.Text)
                        .AddWithValue("@doctor_id", CType(cmbDoctorName.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@doctor_name", CType(cmbDoctorName.SelectedItem, KeyValuePair(Of String, String)).Value)
                        .AddWithValue("@serial", txtSerial.Text)
                        .AddWithValue("@in_time", txtInTime.Text)
                        .AddWithValue("@founds", txtFounds.Text)
                        .AddWithValue("@disc", txtDisc.Text)
                        .AddWithValue("@cdr", txtCDR.Text)
                        .AddWithValue("@macula", txtMacula.Text)
                        .AddWithValue("@vessels", txtVessels.Text)
                        .AddWithValue("@periphery", txtPeriphery.Text)
                        .AddWithValue("@investigation", Investigation_List())
                        .AddWithValue("@ot_require", cmbOTRequire.Text)
                        .AddWithValue("@advice", Advice_List())
                        .AddWithValue("@remarks", txtRemarks.Text)
                        ' The WHERE clause matches on the id shown in txtRecordID. Text that is
                        ' not a number makes Convert.ToInt32 throw, and the Catch below reports
                        ' it.
                        .AddWithValue("@id", Convert.ToInt32(txtRecordID.Text))
                    End With


                    If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                        Me.Connnayan_hospital.Open()
                    End If

                    cmd.ExecuteNonQuery()
                    ' After a successful update, the form returns to Add mode with the date's
                    ' lists reloaded.
                    Me.Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString())
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Delete needs Edit / Delete mode and a passing Validate_Entry. There is no confirmation
        ' prompt before the row is removed.
        If lbl_Mode.Text = "Edit / Delete" Then
            If Me.Validate_Entry = True Then


                Dim recordId As Integer
                ' TryParse guards the id before it is joined into the SQL. Only an integer's own
                ' text reaches the query, and non-numeric text skips the delete but still clears
                ' and refreshes the form.
                If Integer.TryParse(txtRecordID.Text, recordId) Then
                    ExcuteQuery("delete from t_dchamber where id = " & recordId.ToString() & "", Me.Connnayan_hospital)
                End If

                ClearAll(Me)
                Refresh_LV()
            End If
        End If

    End Sub

    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        If Me.lvPatientList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim lvlist As ListViewItem = lvPatientList.SelectedItems(0)
        ' Subitems 6, 7 and 21 follow the column order from clsLV.Patient_Records, so each row
        ' needs at least 22 subitems.
        txtMRDNo.Text = lvlist.SubItems(6).Text
        txtPatientName.Text = lvlist.SubItems(7).Text
        cmbDoctorName.Text = lvlist.SubItems(21).Text
        ' This text is compared unchanged with the style 106 form of enquiry_date in Add's status
        ' update. Column 4 must therefore already read as "dd MMM yyyy" for that update to match
        ' the patient.
        Patient_Enquiry_Date = lvlist.SubItems(4).Text
        ' The serial comes from GetCountPlus1 over t_dchamber rows whose exam day equals dtpDate,
        ' using the same style 106 comparison as Refresh_LV.
        txtSerial.Text = GetCountPlus1("t_dchamber", " where CONVERT(nvarchar(15), exm_date, 106)  = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Me.Connnayan_hospital)

        clsLV.Show_Patient_Details(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), lvlist.SubItems(6).Text, ListView1, Me.Connnayan_hospital)
        txtInTime.Focus()

    End Sub

    Private Sub frmDoctorOT_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The doctor combo is filled first so that later selections can match doctor names against
        ' its items.
        Fill_Combo(cmbDoctorName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Doctor'", Me.Connnayan_hospital)
        Refresh_LV()

        ' Columns are added only here. Calling these setup subs a second time would add duplicate
        ' columns.
        lvAdviceList_columns()
        lvInvestigationList_columns()
    End Sub

    Private Sub dtpDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged

    End Sub
    ''' <summary>
    ''' Two columns: the serial in subitem 0 and the text in subitem 1, which is the pair
    ''' Advice_List reads.
    ''' </summary>
    Public Sub lvAdviceList_columns()
        lvAdviceList.View = View.Details
        lvAdviceList.GridLines = True
        lvAdviceList.FullRowSelect = True
        lvAdviceList.Columns.Add("Serial", 50)
        lvAdviceList.Columns.Add("Advice List", 330)
        lvAdviceList.Items.Clear()
    End Sub
    Public Sub lvInvestigationList_columns()
        lvInvestigationList.View = View.Details
        lvInvestigationList.GridLines = True
        lvInvestigationList.FullRowSelect = True
        lvInvestigationList.Columns.Add("Serial", 50)
        lvInvestigationList.Columns.Add("Investigation List", 330)
        lvInvestigationList.Items.Clear()
    End Sub

    Public Sub Add_Item_To_List(ByVal Item_Text As String)
        ' Texts of two characters or fewer are ignored, so "OK" is dropped and "Eye" is kept.
        If Item_Text.Length > 2 Then
            Dim lv_arr(1) As String
            lv_arr(0) = ""
            lv_arr(1) = Item_Text
            Dim lvlist As New ListViewItem(lv_arr)
            Me.lvAdviceList.Items.Add(lvlist)
            ' The input box is cleared even when this is called while reloading a record, so text
            ' typed but not yet added is lost.
            Me.txtAdvice.Text = ""
            ' Every row is renumbered 1 to n after each add. The integer i + 1 becomes the serial
            ' text through implicit conversion.
            For i = 0 To Me.lvAdviceList.Items.Count - 1
                Me.lvAdviceList.Items(i).SubItems(0).Text = i + 1
            Next
        End If
    End Sub
    Private Sub btnAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToList.Click
        Add_Item_To_List(txtAdvice.Text)
    End Sub

    Private Sub btnRemoveFromList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFromList.Click
        For Each l As System.Windows.Forms.ListViewItem In lvAdviceList.SelectedItems
            lvAdviceList.Items.Remove(l)
        Next
        ' Renumbers after removal, so removing row 2 of 3 turns the old row 3 into row 2.
        For i = 0 To Me.lvAdviceList.Items.Count - 1
            Me.lvAdviceList.Items(i).SubItems(0).Text = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Same rules as Add_Item_To_List, applied to the investigation list and its input box.
    ''' </summary>
    Public Sub Add_Investigation_To_List(ByVal Item_Text As String)
        If Item_Text.Length > 2 Then
            Dim lv_arr(1) As String
            lv_arr(0) = ""
            lv_arr(1) = Item_Text
            Dim lvlist As New ListViewItem(lv_arr)
            Me.lvInvestigationList.Items.Add(lvlist)
            Me.txtInvestigation.Text = ""
            For i = 0 To Me.lvInvestigationList.Items.Count - 1
                Me.lvInvestigationList.Items(i).SubItems(0).Text = i + 1
            Next
        End If
    End Sub
    Private Sub btnAddInvestigation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddInvestigation.Click
        Add_Investigation_To_List(txtInvestigation.Text)
    End Sub

    Private Sub btnRemoveInvestigation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveInvestigation.Click
        For Each l As System.Windows.Forms.ListViewItem In lvInvestigationList.SelectedItems
            lvInvestigationList.Items.Remove(l)
        Next
        For i = 0 To Me.lvInvestigationList.Items.Count - 1
            Me.lvInvestigationList.Items(i).SubItems(0).Text = i + 1
        Next
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Panel9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint

    End Sub

    Private Sub txtSearchMRD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMRD.TextChanged
        ' Requeries on every keystroke for an exact MRD match. It replaces the status-filtered
        ' patient list, so a match appears whatever its current status. Each apostrophe is doubled
        ' so that it stays inside the SQL string literal.
        Fill_ListView(STRSQL.t_patient(" where a.mrd_no = '" & Me.txtSearchMRD.Text.Replace("'", "''") & "'"), "Record ID", Me.lvPatientList, Me.Connnayan_hospital)

    End Sub

    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' Same as the MRD search, matched exactly on contact_no.
        Fill_ListView(STRSQL.t_patient(" where a.contact_no = '" & Me.txtSearchMobile.Text.Replace("'", "''") & "'"), "Record ID", Me.lvPatientList, Me.Connnayan_hospital)

    End Sub

    Private Sub txtInvestigation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvestigation.KeyDown
        ' Enter adds the typed investigation through the button's handler. The KeyEventArgs is
        ' passed where EventArgs is expected.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            btnAddInvestigation_Click(sender, e)
        End If
    End Sub

    Private Sub txtAdvice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdvice.KeyDown
        ' Enter adds the typed advice the same way.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            btnAddToList_Click(sender, e)
        End If
    End Sub

End Class
