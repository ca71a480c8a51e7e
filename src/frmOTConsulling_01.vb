Imports System.Data.SqlServerCe
''' <summary>
''' Step IV - OT Counselling: a t_otcounselling row for a patient the doctor has seen. The OT
''' screen (frmDoctorOT_02) reads package_decided back as the package name and package_price as
''' one of that package's prices.
''' </summary>
Public Class frmOTConsulling_01
    ''' <summary>
    ''' The one connection shared by every handler on this form. Each write opens it only if it is
    ''' closed and closes it afterwards, while the MCP_CE helpers receive it in whatever state it is
    ''' in.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
    ''' <summary>
    ''' The enquiry date (style 106 text) of the registration picked in lvPatientList.
    ''' </summary>
    Dim Patient_Enquiry_Date As String

    Private Sub frmOTConsulling_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Counsellor items are KeyValuePair(Of String, String) with emp_id as Key and emp_name
            ' as Value, limited to the 'Counsellor' group. Add_Parameters casts SelectedItem back
            ' to that type.
            MCP_CE.Fill_Combo(cmbCounsellorName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Counsellor'", Connnayan_hospital)
            MCP_CE.Fill_Combo(cmbPackageName, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
            ' Refresh_LV runs only after both combos are filled. A failure in either fill skips
            ' the list load and goes to the message below.
            Refresh_LV()
        Catch ex As Exception
            ' Shows the short message followed by the full exception text.
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub

    Private Sub cmbPackageName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackageName.SelectedIndexChanged
        Try
            ' The price list is emptied first, so one package never shows another package's
            ' prices. An empty package name leaves the list empty.
            cmbPackagePrice.Items.Clear()
            If cmbPackageName.Text.Length > 0 Then
                ' Key = package_code, Value = package_name.
                MCP_CE.Fill_Combo_Single_Item(cmbPackagePrice, "price", "m_package_price", " where package_code = '" & Replace(CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'", Connnayan_hospital)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Columns as clsLV.Patient_Records lists them: 6 MRD number, 7 name.
    ''' </summary>
    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        If lvPatientList.SelectedItems.Count = 0 Then Exit Sub
        Dim lvItems As ListViewItem = lvPatientList.SelectedItems(0)
        ' ClearAll runs before the new values are written, so it clears whatever an earlier pick
        ' or edit left behind. The mode then returns to "Add".
        MCP.ClearAll(Me)
        lbl_Mode.Text = "Add"
        txtMRDNo.Text = lvItems.SubItems(6).Text
        txtPatientName.Text = lvItems.SubItems(7).Text
        ' Column 4 is kept for btn_Add_Click, which uses it to match the t_patient row to move on
        ' to the next step.
        Patient_Enquiry_Date = lvItems.SubItems(4).Text
        ' The serial is one more than the number of counselling rows whose date, as style-106
        ' text, equals dtpDate. For example, two rows already saved for that day give 3. Invariant
        ' culture keeps the month abbreviation in English, so the text can match CONVERT's output.
        txtSerial.Text = MCP_CE.GetCountPlus1("t_otcounselling", " where CONVERT(nvarchar(15), counselling_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
        ' The in-time is the moment of picking, for example "2:05 PM".
        txtInTime.Text = Now.ToString("h:mm tt")
        clsLV.Show_Patient_Details(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), lvItems.SubItems(6).Text, ListView1, Connnayan_hospital)
        ' The next record ID is the highest id plus one, padded to three digits. For example, a
        ' highest id of 6 shows "007".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_otcounselling", Connnayan_hospital, Nothing), "000")
        cmbCounsellorName.Focus()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Nothing is written unless every required field passes.
            If Validate_Entry() Then
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "Insert into t_otcounselling(counselling_date, counsellor_id, counsellor_name, serial, mrd_no, patient_name, in_time, package_decided, package_price, date_finalized, remarks) Values (@counselling_date, @counsellor_id, @counsellor_name, @serial, @mrd_no, @patient_name, @in_time, @package_decided, @package_price, @date_finalized, @remarks)",
                    .Connection = Connnayan_hospital}
                ' The same parameter set is used by the update in btn_Edit_Click, so both
                ' statements must keep these parameter names.
                Add_Parameters(cmd)
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                ' The picked registration moves on to this step, as the optical screen lists it.
                cmd = New SqlCeCommand("Update t_patient SET  current_status = 'Step IV - OT Counselling' where mrd_no = @mrd_no and CONVERT(nvarchar(15), enquiry_date, 106) = @enquiry_date", Connnayan_hospital)
                ' This update matches t_patient by MRD number and by the enquiry date text taken
                ' from the patient list. If no row matches, nothing changes and no error is
                ' raised, even though the counselling row is already saved.
                cmd.Parameters.AddWithValue("@mrd_no", txtMRDNo.Text)
                cmd.Parameters.AddWithValue("@enquiry_date", Patient_Enquiry_Date)
                cmd.ExecuteNonQuery()
                ' The connection is closed before the question box appears, so it is not held open
                ' while the user answers.
                Connnayan_hospital.Close()
                Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.Yes
                        ' Fill_Param closes this form, so this branch does no clear or refresh.
                        Fill_Param()
                    Case MsgBoxResult.No
                        MCP.ClearAll(Me)
                        ' After the status change, the patient drops out of lvPatientList, because
                        ' Refresh_LV lists only patients whose status is 'Step III - Doctor'.
                        Refresh_LV()
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The counsellor's emp_id and name from the combo's KeyValuePair; the package by its name
    ''' (the pair's Value) and its price as a whole number.
    ''' </summary>
    Sub Add_Parameters(ByVal cmd As SqlCeCommand)
        With cmd.Parameters
            .AddWithValue("@counselling_date", dtpDate.Value)
            ' The counsellor's id and name are both read from the selected list entry, not from
            ' the combo's Text, so they stay a matching pair.
            .AddWithValue("@counsellor_id", CType(cmbCounsellorName.SelectedItem, KeyValuePair(Of String, String)).Key)
            .AddWithValue("@counsellor_name", CType(cmbCounsellorName.SelectedItem, KeyValuePair(Of String, String)).Value)
            ' Val reads leading digits, so "12" gives 12 and empty text gives 0.
            .AddWithValue("@serial", CInt(Val(txtSerial.Text)))
            .AddWithValue("@mrd_no", txtMRDNo.Text)
            .AddWithValue("@patient_name", txtPatientName.Text)
            .AddWithValue("@in_time", txtInTime.Text)
            .AddWithValue("@package_decided", CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Value)
            ' Val then CInt rounds to a whole number. For example, "1500.75" is stored as 1501.
            .AddWithValue("@package_price", CInt(Val(cmbPackagePrice.Text)))
            .AddWithValue("@date_finalized", dtpDateFinalized.Value)
            .AddWithValue("@remarks", txtRemarks.Text)
        End With
    End Sub

    Sub Fill_Param()
        ' Old parameters are cleared so that slots 0 to 3 hold only this report's values.
        frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "OT Counselling")
        clsCRPT.Fill_Param(1, "MRD No", txtMRDNo.Text)
        clsCRPT.Fill_Param(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        frmPreview.Show()
        ' The preview is shown before this form closes, so the entry screen is gone once printing
        ' starts.
        Me.Close()
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit works only after a row is picked in lv_t_otcounselling, which sets the mode.
            ' Otherwise the click does nothing.
            If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "UPDATE t_otcounselling SET counselling_date= @counselling_date, counsellor_id= @counsellor_id, counsellor_name= @counsellor_name, serial= @serial, mrd_no= @mrd_no, patient_name= @patient_name, in_time= @in_time, package_decided= @package_decided, package_price= @package_price, date_finalized= @date_finalized, remarks= @remarks where id = @id",
                    .Connection = Connnayan_hospital}
                Add_Parameters(cmd)
                ' Val("007") gives 7, which matches the stored integer id.
                cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record updated successfully.")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Delete also runs Validate_Entry, so a picked row is deleted only when every required
        ' field on the form is filled.
        If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
            Dim cmd As New SqlCeCommand("delete from t_otcounselling where id = @id", Connnayan_hospital)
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
        ' The next-ID preview is recomputed on every refresh, so it reflects rows just added or
        ' deleted.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_otcounselling", Connnayan_hospital, Nothing), "000")
        ' The list shows only counselling rows dated on dtpDate, using the same style-106 match as
        ' the serial count.
        MCP_CE.Fill_ListView(STRSQL.t_otcounselling(" where CONVERT(nvarchar(15), a.counselling_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lv_t_otcounselling, Connnayan_hospital)
        With lv_t_otcounselling
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            ' Column 2, the counsellor id, is hidden by giving it zero width.
            .Columns(2).Width = 0
            .Columns(3).Width = 120
            .Columns(4).Width = 50
            .Columns(5).Width = 100
            .Columns(6).Width = 120
            .Columns(7).Width = 70
            .Columns(8).Width = 150
            .Columns(9).Width = 70
            .Columns(10).Width = 100
            .Columns(11).Width = 150
        End With
        ' Only registrations for dtpDate that are still at 'Step III - Doctor' can be picked.
        ' Saving a counselling row moves the patient past this filter.
        clsLV.Patient_Records(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and current_status = 'Step III - Doctor'", lvPatientList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Columns as STRSQL.t_otcounselling lists them: 0 id, 1 date, 2 counsellor id, 3 counsellor
    ''' name, 4 serial, 5 MRD, 6 name, 7 in time, 8 package, 9 price, 10 date finalized, 11 remarks.
    ''' </summary>
    Private Sub lv_t_otcounselling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_otcounselling.SelectedIndexChanged
        If lv_t_otcounselling.SelectedItems.Count = 0 Then Exit Sub
        With lv_t_otcounselling.SelectedItems(0)
            ' Column 0 becomes the id that btn_Edit_Click and btn_Delete_Click act on.
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = .SubItems(0).Text
            ' Column 1, the date, is not copied back. An update therefore writes whatever dtpDate
            ' currently shows as counselling_date.
            cmbCounsellorName.Text = .SubItems(3).Text
            txtSerial.Text = .SubItems(4).Text
            txtMRDNo.Text = .SubItems(5).Text
            txtPatientName.Text = .SubItems(6).Text
            txtInTime.Text = .SubItems(7).Text
            cmbPackageName.Text = .SubItems(8).Text
            ' The price is set after the package name, because a package change clears
            ' cmbPackagePrice in cmbPackageName_SelectedIndexChanged.
            cmbPackagePrice.Text = .SubItems(9).Text
            MCP.Val_Date(dtpDateFinalized, .SubItems(10).Text)
            txtRemarks.Text = .SubItems(11).Text
        End With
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

    Private Sub txtSearchMRD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMRD.TextChanged
        ' Each keystroke reloads lvPatientList with exact MRD matches and no status filter. The
        ' rows must keep the column layout that lvPatientList_SelectedIndexChanged reads (4, 6 and
        ' 7). Single quotes are doubled before the value goes into the query text.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.mrd_no = '" & Replace(txtSearchMRD.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.contact_no = '" & Replace(txtSearchMobile.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Each Check_ function passes any non-empty Text, even text made only of spaces, and clears
    ''' that control's icon. Empty text sets the required-field icon and returns False.
    ''' </summary>
    Function Check_txtMRDNo() As Boolean
        If txtMRDNo.Text.Length > 0 Then
            err1.SetError(txtMRDNo, String.Empty)
            Return True
        End If
        err1.SetError(txtMRDNo, "This field is required.")
        Return False
    End Function
    Function Check_txtPatientName() As Boolean
        If txtPatientName.Text.Length > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        End If
        err1.SetError(txtPatientName, "This field is required.")
        Return False
    End Function
    Function Check_cmbCounsellorName() As Boolean
        If cmbCounsellorName.Text.Length > 0 Then
            err1.SetError(cmbCounsellorName, String.Empty)
            Return True
        End If
        err1.SetError(cmbCounsellorName, "This field is required.")
        Return False
    End Function
    Function Check_txtSerial() As Boolean
        If txtSerial.Text.Length > 0 Then
            err1.SetError(txtSerial, String.Empty)
            Return True
        End If
        err1.SetError(txtSerial, "This field is required.")
        Return False
    End Function
    Function Check_txtInTime() As Boolean
        If txtInTime.Text.Length > 0 Then
            err1.SetError(txtInTime, String.Empty)
            Return True
        End If
        err1.SetError(txtInTime, "This field is required.")
        Return False
    End Function
    Function Check_cmbPackageName() As Boolean
        If cmbPackageName.Text.Length > 0 Then
            err1.SetError(cmbPackageName, String.Empty)
            Return True
        End If
        err1.SetError(cmbPackageName, "This field is required.")
        Return False
    End Function
    Function Check_cmbPackagePrice() As Boolean
        If cmbPackagePrice.Text.Length > 0 Then
            err1.SetError(cmbPackagePrice, String.Empty)
            Return True
        End If
        err1.SetError(cmbPackagePrice, "This field is required.")
        Return False
    End Function
    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first empty field, which alone gets the error icon.
        If Check_txtMRDNo() AndAlso Check_txtPatientName() AndAlso Check_cmbCounsellorName() AndAlso Check_txtSerial() AndAlso Check_txtInTime() AndAlso Check_cmbPackageName() AndAlso Check_cmbPackagePrice() Then
            Return True
        End If
        Return False
    End Function
End Class
