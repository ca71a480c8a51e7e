' Records theatre entries in t_ot for the day set in dtpDate, for patients picked from a pending
' list. On load the form fills its combos and the procedure checklist, then Refresh_LV lists the
' day's t_ot rows in lvOT and the day's patients not yet at 'Step VII - OT Discharge' in
' lvPatientList. Picking a patient prefills the entry and the next record id, and btn_Add_Click
' inserts the row and moves that patient's t_patient status. Picking an lvOT row sets lbl_Mode to
' "Edit / Delete", and only that mode lets the edit and delete buttons act. Advice is saved as
' numbered text lines and split back into lvAdviceList when a row is reloaded.
Imports System.Data.SqlServerCe
Public Class frmDoctorOT_02
    ''' <summary>
    ''' The one connection shared by every query and command here. The insert and update handlers
    ''' open it only when it is closed and close it after their commands.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    ''' <summary>
    ''' The enquiry date (style 106 text) of the registration picked in lvPatientList.
    ''' </summary>
    Dim Patient_Enquiry_Date As String
    ''' <summary>
    ''' Called once from Load. Calling it again would add a second pair of columns.
    ''' </summary>
    Sub lvAdviceList_columns()
        lvAdviceList.View = View.Details
        lvAdviceList.GridLines = True
        lvAdviceList.FullRowSelect = True
        ' Serial is subitem 0 and the advice text is subitem 1. Advice_List reads only subitem 1,
        ' so the serial shown is never saved.
        lvAdviceList.Columns.Add("Serial", 50)
        lvAdviceList.Columns.Add("Advice List", 330)
        lvAdviceList.Items.Clear()

    End Sub
    ''' <summary>
    ''' Text of two characters or fewer is ignored. "OK" is dropped, but "Eat" is added. After each
    ''' add, every row is renumbered from 1, so the Serial column always runs 1..n.
    ''' </summary>
    Sub Add_Item_To_List(ByVal Item_Text As String)
        If Item_Text.Length > 2 Then
            Dim str(1) As String
            ' The serial starts blank and is filled by the renumbering loop below, which also
            ' covers the new row.
            str(0) = ""
            str(1) = Item_Text
            Dim LI As New ListViewItem(str)
            lvAdviceList.Items.Add(LI)
            ' The box is cleared only when the text was accepted. This also happens when
            ' lvOT_SelectedIndexChanged reloads advice lines through this method.
            txtAdvice.Text = ""
            For n As Integer = 0 To lvAdviceList.Items.Count - 1
                ' n + 1 is an Integer, and it becomes text by implicit conversion.
                lvAdviceList.Items(n).SubItems(0).Text = n + 1
            Next
        End If
    End Sub
    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        If lvPatientList.SelectedItems.Count = 0 Then Exit Sub
        Dim lvItems As ListViewItem = lvPatientList.SelectedItems(0)
        MCP.ClearAll(Me)
        ' Indexes 6, 7 and 21 follow the column order lvPatientList is filled with. A change to
        ' that layout shifts these fields.
        txtMRDNo.Text = lvItems.SubItems(6).Text
        txtPatientName.Text = lvItems.SubItems(7).Text
        cmbDoctorName.Text = lvItems.SubItems(21).Text
        ' Only btn_Add_Click reads this value. It matches t_patient.enquiry_date as style 106
        ' text, so it must keep the form the list shows or the status update matches no row.
        Patient_Enquiry_Date = lvItems.SubItems(4).Text
        ' The date is formatted with the invariant culture so that month abbreviations are
        ' English, like CONVERT style 106 text. Because the match is on text, any time of day in
        ' ot_date is ignored.
        txtSerial.Text = MCP_CE.GetCountPlus1("t_ot", " where CONVERT(nvarchar(15), ot_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
        clsLV.Show_Patient_Details(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), lvItems.SubItems(6).Text, ListView1, Connnayan_hospital)
        ' Format with "000" pads to three digits. 7 gives "007", and 1234 stays "1234".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_ot", Connnayan_hospital, Nothing), "000")
        Dim DT As New DataTable
        ' The latest counselling row sets the package. The second query narrows to that
        ' package to read its price.
        DT = MCP_CE.GetDataTable("Select * from t_otcounselling where mrd_no = '" & Replace(lvItems.SubItems(6).Text, "'", "''") & "' order by id desc", Connnayan_hospital)
        ' With no counselling row for this MRD, the package fields are left empty.
        If DT.Rows.Count >= 1 Then
            cmbPackageName.Text = DT.Rows(0)("package_decided")
            DT.Dispose()
            ' This query filters on the package just read from the newest row, so it returns at
            ' least that row. Row 0 is then the newest row for that package.
            DT = MCP_CE.GetDataTable("Select * from t_otcounselling where mrd_no = '" & Replace(lvItems.SubItems(6).Text, "'", "''") & "' and package_decided = '" & Replace(cmbPackageName.Text, "'", "''") & "' order by id desc", Connnayan_hospital)
            cmbPackagePrice.Text = DT.Rows(0)("package_price")
        End If
        txtInTime.Focus()
    End Sub
    ''' <summary>
    ''' Columns, combos and the checklist must be set up before Refresh_LV, which fills the lists.
    ''' Any failure is shown in a message box and the rest of the load is skipped.
    ''' </summary>
    Private Sub frmDoctorOT_02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lvAdviceList_columns()
            MCP_CE.Fill_Combo(cmbDoctorName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Doctor'", Connnayan_hospital)
            ' Other handlers cast cmbPackageName.SelectedItem to KeyValuePair(Of String, String).
            ' The Key is the package_code used for the price lookup, and the Value is the name
            ' stored in t_ot.
            MCP_CE.Fill_Combo(cmbPackageName, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbStatus, "ot_status", "m_ot_status", "", Connnayan_hospital)
            gSurgical_Procedure()
            Refresh_LV()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Each list item takes the second column (index 1) of an m_surgical_procedure row.
    ''' Surgical_Procedure later reads subitem 0 of the checked items. The list is cleared first, so
    ''' a repeat call does not duplicate entries.
    ''' </summary>
    Sub gSurgical_Procedure()
        lvSurgicalProcedure.Items.Clear()
        Dim DT As New DataTable
        DT = MCP_CE.GetDataTable("Select * from m_surgical_procedure", Connnayan_hospital)
        For n As Integer = 0 To DT.Rows.Count - 1
            Dim str(0) As String
            str(0) = CStr(DT.Rows(n)(1))
            Dim LI As New ListViewItem(str)
            lvSurgicalProcedure.Items.Add(LI)
        Next
    End Sub
    Private Sub cmbPackageName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackageName.SelectedIndexChanged
        Try
            ' Price choices are cleared before the refill, so they always belong to the current
            ' package only.
            cmbPackagePrice.Items.Clear()
            If cmbPackageName.Text.Length > 0 Then
                MCP_CE.Fill_Combo_Single_Item(cmbPackagePrice, "price", "m_package_price", " where package_code = '" & Replace(CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'", Connnayan_hospital)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Steps run in this order: validate, insert the t_ot row, move the patient's t_patient status,
    ''' close the connection, then offer to print.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() Then
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "Insert into t_ot(ot_date, mrd_no, patient_name, doctor_name, slno, in_time, package_name, package_price, status, advice, remarks,discharge_time, operated_eye, systemic_diseases, surgical_procedure, special_precautions) Values (@ot_date, @mrd_no, @patient_name, @doctor_name, @slno, @in_time, @package_name, @package_price, @status, @advice, @remarks,@discharge_time, @operated_eye, @systemic_diseases, @surgical_procedure, @special_precautions)",
                    .Connection = Connnayan_hospital}
                With cmd.Parameters
                    .AddWithValue("@ot_date", dtpDate.Value)
                    .AddWithValue("@mrd_no", txtMRDNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@doctor_name", cmbDoctorName.Text)
                    ' Serial and in-time are passed as the text typed in the boxes.
                    .AddWithValue("@slno", txtSerial.Text)
                    .AddWithValue("@in_time", txtInTime.Text)
                    ' The package name is taken from the selected pair's Value, not from the combo
                    ' text.
                    .AddWithValue("@package_name", CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@package_price", cmbPackagePrice.Text)
                    .AddWithValue("@status", cmbStatus.Text)
                    ' Advice is stored as numbered lines. lvOT_SelectedIndexChanged depends on
                    ' this "n. text" form to rebuild lvAdviceList.
                    .AddWithValue("@advice", Advice_List())
                    .AddWithValue("@remarks", txtRemarks.Text)
                    .AddWithValue("@discharge_time", txtDischargeTime.Text)
                    .AddWithValue("@operated_eye", cmbOperatedEye.Text)
                    .AddWithValue("@systemic_diseases", txtSystemicDiseases.Text)
                    .AddWithValue("@surgical_procedure", Surgical_Procedure())
                    .AddWithValue("@special_precautions", txtSpecialPrecautions.Text)
                End With
                ' If an exception skips the Close below, the connection stays open. This check
                ' then stops the next click from opening it a second time.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                ' After the insert, the picked registration's t_patient row is moved to
                ' this step. The status text must match the filter in Refresh_LV exactly, or the
                ' patient stays in lvPatientList.
                cmd = New SqlCeCommand("Update t_patient SET  current_status = 'Step VII - OT Discharge' where mrd_no = @mrd_no and CONVERT(nvarchar(15), enquiry_date, 106) = @enquiry_date", Connnayan_hospital)
                cmd.Parameters.AddWithValue("@mrd_no", txtMRDNo.Text)
                cmd.Parameters.AddWithValue("@enquiry_date", Patient_Enquiry_Date)
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                ' Yes hands off to Fill_Param, which closes this form. No clears and refreshes, so
                ' the saved patient no longer appears in lvPatientList.
                Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.Yes
                        Fill_Param()
                    Case MsgBoxResult.No
                        MCP.ClearAll(Me)
                        Refresh_LV()
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Clears the preview's parameter list, then sets entries 0 to 3 from the saved entry and shows
    ''' frmPreview. This form closes afterwards.
    ''' </summary>
    Sub Fill_Param()
        My.Forms.frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "OT")
        clsCRPT.Fill_Param(1, "MRD No", txtMRDNo.Text)
        clsCRPT.Fill_Param(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        My.Forms.frmPreview.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Numbering comes from list position, not the Serial column. For items "Rest" and "Use drops"
    ''' the result is "1. Rest" and "2. Use drops", each ending in a newline. An empty list gives
    ''' "", which Check_txtAdvice treats as missing.
    ''' </summary>
    Function Advice_List() As String
        Dim sb As New System.Text.StringBuilder
        For n As Integer = 0 To lvAdviceList.Items.Count - 1
            sb.AppendLine(n + 1 & ". " & lvAdviceList.Items(n).SubItems(1).Text)
        Next
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Returns one line per checked item, each ending in a newline. With nothing checked it returns
    ''' "".
    ''' </summary>
    Function Surgical_Procedure() As String
        Dim sb As New System.Text.StringBuilder
        For n As Integer = 0 To lvSurgicalProcedure.Items.Count - 1
            If lvSurgicalProcedure.Items(n).Checked Then
                sb.AppendLine(lvSurgicalProcedure.Items(n).SubItems(0).Text)
            End If
        Next
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Works only after an lvOT row was picked, because that sets lbl_Mode. It rewrites the t_ot
    ''' row whose id is in txtRecordID and leaves t_patient unchanged.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "UPDATE t_ot  SET  ot_date= @ot_date, mrd_no= @mrd_no, patient_name= @patient_name, doctor_name= @doctor_name, slno= @slno, in_time= @in_time, package_name= @package_name, package_price= @package_price, status= @status, advice= @advice, remarks= @remarks, discharge_time= @discharge_time, operated_eye= @operated_eye, systemic_diseases= @systemic_diseases, surgical_procedure= @surgical_procedure, special_precautions= @special_precautions where  id = @id",
                    .Connection = Connnayan_hospital}
                With cmd.Parameters
                    .AddWithValue("@ot_date", dtpDate.Value)
                    .AddWithValue("@mrd_no", txtMRDNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@doctor_name", cmbDoctorName.Text)
                    .AddWithValue("@slno", txtSerial.Text)
                    .AddWithValue("@in_time", txtInTime.Text)
                    .AddWithValue("@package_name", CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@package_price", cmbPackagePrice.Text)
                    .AddWithValue("@status", cmbStatus.Text)
                    .AddWithValue("@advice", Advice_List())
                    .AddWithValue("@remarks", txtRemarks.Text)
                    .AddWithValue("@discharge_time", txtDischargeTime.Text)
                    .AddWithValue("@operated_eye", cmbOperatedEye.Text)
                    .AddWithValue("@systemic_diseases", txtSystemicDiseases.Text)
                    .AddWithValue("@surgical_procedure", Surgical_Procedure())
                    .AddWithValue("@special_precautions", txtSpecialPrecautions.Text)
                    ' txtRecordID holds the first column of the picked lvOT row, which
                    ' lvOT_SelectedIndexChanged copies in.
                    .AddWithValue("@id", txtRecordID.Text)
                End With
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
    ''' <summary>
    ''' Uses the same mode and full-entry checks as btn_Edit_Click. It then deletes the t_ot row
    ''' whose id is in txtRecordID and resets the form through Refresh_LV.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
            MCP_CE.ExcuteQuery("delete from t_ot where id = " & txtRecordID.Text & "", Connnayan_hospital)
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    ''' <summary>
    ''' Refresh_LV resets the form to Add mode, shows the next id and reloads both lists for the
    ''' date in dtpDate. The width settings below need lvOT to have at least 12 columns.
    ''' lvOT_SelectedIndexChanged reads subitems 0 to 11.
    ''' </summary>
    Sub Refresh_LV()
        ' In Add mode, btn_Edit_Click and btn_Delete_Click do nothing until an lvOT row is picked.
        lbl_Mode.Text = "Add"
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_ot", Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.t_ot(" where CONVERT(nvarchar(15), a.ot_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lvOT, Connnayan_hospital)
        With lvOT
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
            ' Patient_Records gets the day's date plus an extra filter that leaves out patients
            ' already moved by btn_Add_Click.
            clsLV.Patient_Records(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and current_status <>  'Step VII - OT Discharge'", lvPatientList, Connnayan_hospital)
        End With
    End Sub
    ''' <summary>
    ''' Column map for lvOT: 0 is the id, 1 the date, 2 the doctor, 3 the serial, 4 the MRD, 5 the
    ''' name, 6 the in-time, 7 the package, 8 the price, 9 the status, 10 the advice and 11 the
    ''' remarks.
    ''' </summary>
    Private Sub lvOT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvOT.SelectedIndexChanged
        If lvOT.SelectedItems.Count = 0 Then Exit Sub
        Dim lvItems As ListViewItem = lvOT.SelectedItems(0)
        lbl_Mode.Text = "Edit / Delete"
        txtRecordID.Text = lvItems.SubItems(0).Text
        ' Convert.ToDateTime parses the shown date text with the current culture.
        dtpDate.Value = Convert.ToDateTime(lvItems.SubItems(1).Text)
        txtMRDNo.Text = lvItems.SubItems(4).Text
        txtPatientName.Text = lvItems.SubItems(5).Text
        cmbDoctorName.Text = lvItems.SubItems(2).Text
        txtSerial.Text = lvItems.SubItems(3).Text
        txtInTime.Text = lvItems.SubItems(6).Text
        cmbPackageName.Text = lvItems.SubItems(7).Text
        cmbPackagePrice.Text = lvItems.SubItems(8).Text
        cmbStatus.Text = lvItems.SubItems(9).Text
        lvAdviceList.Items.Clear()
        ' AppendLine in Advice_List ends each line with Environment.NewLine, which may be Cr, Lf
        ' or both, so the split is at either.
        Dim adviceLines() As String = lvItems.SubItems(10).Text.Split(ControlChars.Cr, ControlChars.Lf)
        For n As Integer = 0 To adviceLines.Length - 1
            Dim parts() As String = adviceLines(n).Split(New String() {". "}, 2, StringSplitOptions.None)
            ' The text after the first ". " comes back. For example, "2. Use drops. Daily" splits
            ' into "2" and "Use drops. Daily".
            If parts.Length = 2 Then
                ' Reloaded lines go through the same two-character minimum and renumbering as
                ' typed advice.
                Add_Item_To_List(parts(1))
            End If
        Next
        txtRemarks.Text = lvItems.SubItems(11).Text
    End Sub
    ''' <summary>
    ''' Does the same as btn_Cancel_Click: it clears the entry and reloads both lists for the
    ''' current date.
    ''' </summary>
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
    ''' <summary>
    ''' Enter moves focus along a fixed chain: MRD, name, doctor, serial, in-time, package, price,
    ''' status, advice, remarks.
    ''' </summary>
    Private Sub txtMRDNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRDNo.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            txtPatientName.Focus()
        End If
    End Sub
    Private Sub txtPatientName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPatientName.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            cmbDoctorName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' cmbOperatedEye shares this handler, so Enter there also jumps to txtSerial.
    ''' </summary>
    Private Sub cmbDoctorName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDoctorName.KeyPress, cmbOperatedEye.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            txtSerial.Focus()
        End If
    End Sub
    Private Sub txtSerial_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerial.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            txtInTime.Focus()
        End If
        ' Enter and Backspace are control characters, so they pass this filter. Enter therefore
        ' still moves focus while letters are blocked.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This handler also serves the special precautions, systemic diseases and discharge time
    ''' boxes, so Enter in any of them goes to cmbPackageName.
    ''' </summary>
    Private Sub txtInTime_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInTime.KeyPress, txtSpecialPrecautions.KeyPress, txtSystemicDiseases.KeyPress, txtDischargeTime.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            cmbPackageName.Focus()
        End If
    End Sub
    Private Sub cmbPackageName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPackageName.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            cmbPackagePrice.Focus()
        End If
    End Sub
    Private Sub cmbPackagePrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPackagePrice.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            cmbStatus.Focus()
        End If
    End Sub
    Private Sub cmbStatus_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbStatus.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            txtAdvice.Focus()
        End If
    End Sub
    Private Sub txtAdvice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdvice.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            txtRemarks.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Each Check_ function treats any non-empty text as filled, including spaces only. A pass
    ''' clears the control's error mark, and a failure sets it.
    ''' </summary>
    Function Check_txtMRDNo() As Boolean
        Dim textLength As Integer = txtMRDNo.Text.Length
        If textLength > 0 Then
            err1.SetError(txtMRDNo, String.Empty)
            Return True
        End If
        err1.SetError(txtMRDNo, "This field is required.")
        Return False
    End Function
    Function Check_txtPatientName() As Boolean
        Dim textLength As Integer = txtPatientName.Text.Length
        If textLength > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        End If
        err1.SetError(txtPatientName, "This field is required.")
        Return False
    End Function
    Function Check_cmbDoctorName() As Boolean
        Dim textLength As Integer = cmbDoctorName.Text.Length
        If textLength > 0 Then
            err1.SetError(cmbDoctorName, String.Empty)
            Return True
        End If
        err1.SetError(cmbDoctorName, "This field is required.")
        Return False
    End Function
    Function Check_txtSerial() As Boolean
        Dim textLength As Integer = txtSerial.Text.Length
        If textLength > 0 Then
            err1.SetError(txtSerial, String.Empty)
            Return True
        End If
        err1.SetError(txtSerial, "This field is required.")
        Return False
    End Function
    Function Check_txtInTime() As Boolean
        Dim textLength As Integer = txtInTime.Text.Length
        If textLength > 0 Then
            err1.SetError(txtInTime, String.Empty)
            Return True
        End If
        err1.SetError(txtInTime, "This field is required.")
        Return False
    End Function
    Function Check_cmbPackageName() As Boolean
        Dim textLength As Integer = cmbPackageName.Text.Length
        If textLength > 0 Then
            err1.SetError(cmbPackageName, String.Empty)
            Return True
        End If
        err1.SetError(cmbPackageName, "This field is required.")
        Return False
    End Function
    Function Check_cmbPackagePrice() As Boolean
        Dim textLength As Integer = cmbPackagePrice.Text.Length
        If textLength > 0 Then
            err1.SetError(cmbPackagePrice, String.Empty)
            Return True
        End If
        err1.SetError(cmbPackagePrice, "This field is required.")
        Return False
    End Function
    Function Check_cmbStatus() As Boolean
        Dim textLength As Integer = cmbStatus.Text.Length
        If textLength > 0 Then
            err1.SetError(cmbStatus, String.Empty)
            Return True
        End If
        err1.SetError(cmbStatus, "This field is required.")
        Return False
    End Function
    ''' <summary>
    ''' The test is on the built advice list, not on txtAdvice. Text typed but never added does not
    ''' count. The error mark still appears beside txtAdvice.
    ''' </summary>
    Function Check_txtAdvice() As Boolean
        Dim textLength As Integer = Advice_List().Length
        If textLength > 0 Then
            err1.SetError(txtAdvice, String.Empty)
            Return True
        End If
        err1.SetError(txtAdvice, "This field is required.")
        Return False
    End Function
    ''' <summary>
    ''' AndAlso stops at the first failing check, so only that control gets a new mark. Later
    ''' controls keep their earlier marks. Advice is checked last, and only when all eight other
    ''' checks pass. Operated eye, remarks and the other extra fields are not checked.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtMRDNo() AndAlso Check_txtPatientName() AndAlso Check_cmbDoctorName() AndAlso Check_txtSerial() AndAlso Check_txtInTime() AndAlso Check_cmbPackageName() AndAlso Check_cmbPackagePrice() AndAlso Check_cmbStatus() Then
            If Check_txtAdvice() Then
                Return True
            End If
            Return False
        End If
        Return False
    End Function
    Private Sub btnAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToList.Click
        ' Text of two characters or fewer is ignored and stays in the box, because
        ' Add_Item_To_List clears it only on an add.
        Add_Item_To_List(txtAdvice.Text)
    End Sub
    Private Sub btnRemoveFromList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFromList.Click
        For Each LI As ListViewItem In lvAdviceList.SelectedItems
            lvAdviceList.Items.Remove(LI)
        Next
        ' Renumbering after removal keeps serials continuous. Removing row 2 of 3 turns the old
        ' row 3 into row 2.
        For n As Integer = 0 To lvAdviceList.Items.Count - 1
            lvAdviceList.Items(n).SubItems(0).Text = n + 1
        Next
    End Sub
    Private Sub txtSearchMRD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMRD.TextChanged
        ' Runs on every keystroke and needs an exact mrd_no match. The filter holds only this
        ' match, not the date and status filter that Refresh_LV applies.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.mrd_no = '" & Replace(txtSearchMRD.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub
    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' Same as the MRD search, but with an exact match on contact_no.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.contact_no = '" & Replace(txtSearchMobile.Text, "'", "''") & "'"), "Record ID", lvPatientList, Connnayan_hospital)
    End Sub
    Private Sub btnFindAdvice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindAdvice.Click
        My.Forms.frmFindAdvice.Show()
    End Sub
End Class
