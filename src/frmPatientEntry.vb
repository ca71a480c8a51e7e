Imports System.Data.SqlServerCe
''' <summary>
''' Step I - Reception: one t_patient row per visit. The later steps find the visit by its MRD
''' number and its enquiry day, and list it while current_status is 'Step I - Reception'.
''' </summary>
Public Class frmPatientEntry
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmPatientEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The fourth argument is a SQL clause added to the query. Empty text fills the box
            ' from the whole table, while the doctor, referrer and receptionist boxes below pass a
            ' where clause on emp_group.
            MCP_CE.Fill_Combo_Single_Item(cmbPatientType, "patient_type", "m_patient_type", "", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbArea, "area_name", "m_area", "", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbServices, "service_name", "m_services", "", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbPaymentMode, "payment_mode", "m_payment_mode", "", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbDoctorName, "emp_name", "t_employee_list", " where emp_group = 'Doctor'", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbReferedBy, "emp_name", "t_employee_list", " where emp_group = 'Referrer'", Connnayan_hospital)
            MCP_CE.Fill_Combo_Single_Item(cmbReceptionist, "emp_name", "t_employee_list", " where emp_group = 'Receptionist'", Connnayan_hospital)
            ' Key = package_code (filters the prices), Value = package_name (saved and printed).
            MCP_CE.Fill_Combo(cmbPackageName, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
            ' The lists are filled first, then the form enters Add mode with fresh id, MRD, serial
            ' and invoice number, and the picked day's visits.
            Refresh_LV()
        Catch ex As Exception
            ' Shows the message followed by the full exception text, so the form stays open after
            ' a failed load.
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub

    Private Sub cmbPackageName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackageName.SelectedIndexChanged
        Try
            ' The old prices are cleared before each refill, so a price of the previously chosen
            ' package never stays in the list.
            cmbPackagePrice.Items.Clear()
            If cmbPackageName.Text.Length > 0 Then
                ' The package code comes from the Key of the selected pair, with each single quote
                ' doubled so the quoted SQL literal stays closed. Any exception here is swallowed,
                ' and the price list is left cleared.
                MCP_CE.Fill_Combo_Single_Item(cmbPackagePrice, "price", "m_package_price", " where package_code = '" & Replace(CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'", Connnayan_hospital)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Due = rate - discount - advance, as the slip shows it.
    ''' </summary>
    Private Sub Amounts_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackagePrice.TextChanged, cmbPackagePrice.SelectedIndexChanged, txtDiscount.TextChanged, txtAdvance.TextChanged
        ' Val reads the leading number of each text and gives 0 for empty text. A rate of 500 with
        ' discount 50 and advance 100 gives a due of 350, and with only a rate typed the due
        ' equals the rate.
        txtDue.Text = Val(cmbPackagePrice.Text) - Val(txtDiscount.Text) - Val(txtAdvance.Text)
    End Sub

    ''' <summary>
    ''' The invoice number of a registration: "R", the day as ddMMyy, "-", the day's serial.
    ''' </summary>
    Function Invoice_No(ByVal Serial As Integer) As String
        ' Builds the number from the picked day and the serial: the day gives six digits, and a
        ' serial of 7 is padded to 07. A serial of 123 stays 123 because the "00" format only pads
        ' and never cuts.
        Return "R" & dtpDate.Value.ToString("ddMMyy") & "-" & Format(Serial, "00")
    End Function

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Nothing is computed or saved until all required fields pass. On failure the first
            ' empty field shows its error icon.
            If Validate_Entry() Then
                ' The serial is the count of the day's visits plus one, taken at the moment of saving.
                txtSerial.Text = MCP_CE.GetCountPlus1("t_patient", " where CONVERT(nvarchar(15), enquiry_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
                ' The invoice number is rebuilt from the serial just counted, so it matches the
                ' serial stored in the row.
                txtInvoiceNo.Text = Invoice_No(CInt(txtSerial.Text))
                ' Inserts one visit row. Discount is not one of the columns, so it only reaches
                ' txtDue and the printed slip.
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "Insert into t_patient(patient_type, serial_no, sex, enquiry_date, enq_time, mrd_no, patient_name, marital_status, gurdian_name, address, area_locality, contact_no, age, occupation, insurance, insurance_details, refered_by, refered_for, rbsy_no, services, doctor_name, remarks, entry_time, package_name, package_price, invoice_no, advance_payment, payment_mode, current_status, receptionist, sales_executive) Values (@patient_type, @serial_no, @sex, @enquiry_date, @enq_time, @mrd_no, @patient_name, @marital_status, @gurdian_name, @address, @area_locality, @contact_no, @age, @occupation, @insurance, @insurance_details, @refered_by, @refered_for, @rbsy_no, @services, @doctor_name, @remarks, @entry_time, @package_name, @package_price, @invoice_no, @advance_payment, @payment_mode, @current_status, @receptionist, @sales_executive)",
                    .Connection = Connnayan_hospital}
                With cmd.Parameters
                    .AddWithValue("@patient_type", cmbPatientType.Text)
                    .AddWithValue("@serial_no", CInt(txtSerial.Text))
                    .AddWithValue("@sex", cmbSex.Text)
                    .AddWithValue("@enquiry_date", dtpDate.Value)
                    ' enq_time is stored as text such as "9:05 AM", while entry_time below gets
                    ' the full DateTime of the same moment.
                    .AddWithValue("@enq_time", Now.ToString("h:mm tt"))
                    .AddWithValue("@mrd_no", txtMRDNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@marital_status", cmbMaritalStatus.Text)
                    .AddWithValue("@gurdian_name", txtGurdianName.Text)
                    .AddWithValue("@address", txtAddress.Text)
                    .AddWithValue("@area_locality", cmbArea.Text)
                    .AddWithValue("@contact_no", txtContactNo.Text)
                    ' CInt(Val(...)) turns an empty age into 0 rather than failing. The same holds
                    ' for advance_payment.
                    .AddWithValue("@age", CInt(Val(txtAge.Text)))
                    .AddWithValue("@occupation", txtOccupation.Text)
                    .AddWithValue("@insurance", cmbInsurance.Text)
                    .AddWithValue("@insurance_details", txtInsuranceDetails.Text)
                    .AddWithValue("@refered_by", cmbReferedBy.Text)
                    .AddWithValue("@refered_for", cmbReferedFor.Text)
                    .AddWithValue("@rbsy_no", txtRbsyNo.Text)
                    .AddWithValue("@services", cmbServices.Text)
                    .AddWithValue("@doctor_name", cmbDoctorName.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                    .AddWithValue("@entry_time", Now)
                    ' Saves the package name, which is the Value of the selected pair. The code is
                    ' only used to filter prices.
                    .AddWithValue("@package_name", CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@package_price", cmbPackagePrice.Text)
                    .AddWithValue("@invoice_no", txtInvoiceNo.Text)
                    .AddWithValue("@advance_payment", CInt(Val(txtAdvance.Text)))
                    .AddWithValue("@payment_mode", cmbPaymentMode.Text)
                    ' The optometrist's list shows exactly this status.
                    .AddWithValue("@current_status", "Step I - Reception")
                    .AddWithValue("@receptionist", cmbReceptionist.Text)
                    .AddWithValue("@sales_executive", txtSalesExecutive.Text)
                End With
                ' The connection is a form field shared by every handler here. It is opened only
                ' when closed and closed again right after the command.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                ' Yes keeps the form's values so Fill_Param can copy them to the slip. No clears
                ' the form and returns to Add mode with the next id and serial.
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
    ''' frmPreview reads lvParm by position: 0 report name, 1 MRD, 2 date, 3 name, 4 invoice no,
    ''' 5 particular, 6 rate, 7 discount, 8 advance, 9 due, 10 payment mode.
    ''' </summary>
    Sub Fill_Param()
        ' Removes earlier parameters before the eleven new ones are placed at indexes 0 to 10.
        frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "Patient Entry")
        clsCRPT.Fill_Param(1, "MRD No", txtMRDNo.Text)
        clsCRPT.Fill_Param(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        clsCRPT.Fill_Param(4, "Invoice No", txtInvoiceNo.Text)
        ' Prints cmbPackageName.Text, the shown package name, as the slip's particular.
        clsCRPT.Fill_Param(5, "Particular", cmbPackageName.Text)
        ' Rate, discount, advance and due are passed as numbers through Val, so empty boxes print
        ' as 0.
        clsCRPT.Fill_Param(6, "Rate", Val(cmbPackagePrice.Text))
        clsCRPT.Fill_Param(7, "Discount", Val(txtDiscount.Text))
        clsCRPT.Fill_Param(8, "Advance", Val(txtAdvance.Text))
        clsCRPT.Fill_Param(9, "Due", Val(txtDue.Text))
        clsCRPT.Fill_Param(10, "Payment Mode", cmbPaymentMode.Text)
        ' The preview is shown before this form closes, and it keeps the filled lvParm. The entry
        ' form is not reused after printing.
        frmPreview.Show()
        Me.Close()
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' The visit keeps its day, serial, times, invoice number and status.
            If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
                ' Updates the row whose id is in txtRecordID. The list selection handler sets that
                ' id when a visit is picked.
                Dim cmd As New SqlCeCommand With {
                    .CommandText = "UPDATE t_patient SET patient_type= @patient_type, sex= @sex, mrd_no= @mrd_no, patient_name= @patient_name, marital_status= @marital_status, gurdian_name= @gurdian_name, address= @address, area_locality= @area_locality, contact_no= @contact_no, age= @age, occupation= @occupation, insurance= @insurance, insurance_details= @insurance_details, refered_by= @refered_by, refered_for= @refered_for, rbsy_no= @rbsy_no, services= @services, doctor_name= @doctor_name, remarks= @remarks, package_name= @package_name, package_price= @package_price, advance_payment= @advance_payment, payment_mode= @payment_mode, receptionist= @receptionist, sales_executive= @sales_executive where id = @id",
                    .Connection = Connnayan_hospital}
                With cmd.Parameters
                    .AddWithValue("@patient_type", cmbPatientType.Text)
                    .AddWithValue("@sex", cmbSex.Text)
                    .AddWithValue("@mrd_no", txtMRDNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@marital_status", cmbMaritalStatus.Text)
                    .AddWithValue("@gurdian_name", txtGurdianName.Text)
                    .AddWithValue("@address", txtAddress.Text)
                    .AddWithValue("@area_locality", cmbArea.Text)
                    .AddWithValue("@contact_no", txtContactNo.Text)
                    .AddWithValue("@age", CInt(Val(txtAge.Text)))
                    .AddWithValue("@occupation", txtOccupation.Text)
                    .AddWithValue("@insurance", cmbInsurance.Text)
                    .AddWithValue("@insurance_details", txtInsuranceDetails.Text)
                    .AddWithValue("@refered_by", cmbReferedBy.Text)
                    .AddWithValue("@refered_for", cmbReferedFor.Text)
                    .AddWithValue("@rbsy_no", txtRbsyNo.Text)
                    .AddWithValue("@services", cmbServices.Text)
                    .AddWithValue("@doctor_name", cmbDoctorName.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                    .AddWithValue("@package_name", CType(cmbPackageName.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@package_price", cmbPackagePrice.Text)
                    .AddWithValue("@advance_payment", CInt(Val(txtAdvance.Text)))
                    .AddWithValue("@payment_mode", cmbPaymentMode.Text)
                    .AddWithValue("@receptionist", cmbReceptionist.Text)
                    .AddWithValue("@sales_executive", txtSalesExecutive.Text)
                    ' Val then CInt turns the padded id text, for example "007", back into 7.
                    .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                ' After the update the form is cleared and returns to Add mode, so a second click
                ' on Edit does nothing until a visit is picked again.
                MsgBox("Record updated successfully.")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString())
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Deletion needs Edit / Delete mode and the same required fields as saving. It removes the
        ' single row with the loaded id.
        If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
            Dim cmd As New SqlCeCommand("delete from t_patient where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            ' Follows the same open-if-closed, close-after rule as the other commands on the
            ' shared connection.
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ' Clearing and Refresh_LV return to Add mode, and the deleted visit drops out of the
            ' day's list.
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    ''' <summary>
    ''' Back to Add mode: the next record id, serial and invoice number of the picked day, a new
    ''' MRD number (the next record id) and the day's visits.
    ''' </summary>
    Sub Refresh_LV()
        ' Add mode makes the Edit and Delete handlers do nothing until a visit is picked from the
        ' list.
        lbl_Mode.Text = "Add"
        ' The next id also becomes the new MRD number. For 7 the record id shows "007" and the MRD
        ' "000007", and an id of 1234 shows all four digits in both.
        Dim nextID As Integer = MCP_CE.GetMaxIDPlus1("id", "t_patient", Connnayan_hospital, Nothing)
        txtRecordID.Text = Format(nextID, "000")
        txtMRDNo.Text = Format(nextID, "000000")
        ' This serial is only a preview. btn_Add_Click counts again at saving, so a visit saved in
        ' between still gives each row the next number.
        txtSerial.Text = MCP_CE.GetCountPlus1("t_patient", " where CONVERT(nvarchar(15), enquiry_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
        txtInvoiceNo.Text = Invoice_No(CInt(txtSerial.Text))
        ' Lists the visits of the picked day only, in the form's visit list.
        clsLV.Patient_Records(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lvPatientList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' A visit of the day, loaded for Edit / Delete. Columns as clsLV.Patient_Records lists them.
    ''' </summary>
    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        ' The event also fires when the selection is cleared, and then there is no item to read.
        If lvPatientList.SelectedItems.Count = 0 Then Exit Sub
        With lvPatientList.SelectedItems(0)
            ' Edit / Delete mode lets the Edit and Delete buttons act on the loaded id.
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = .SubItems(0).Text
            cmbPatientType.Text = .SubItems(1).Text
            txtSerial.Text = .SubItems(2).Text
            cmbSex.Text = .SubItems(3).Text
            ' Columns 4 and 5 are skipped here, as are 23 and 28 below, so those values are not
            ' loaded into the form.
            txtMRDNo.Text = .SubItems(6).Text
            txtPatientName.Text = .SubItems(7).Text
            cmbMaritalStatus.Text = .SubItems(8).Text
            txtGurdianName.Text = .SubItems(9).Text
            txtAddress.Text = .SubItems(10).Text
            cmbArea.Text = .SubItems(11).Text
            txtContactNo.Text = .SubItems(12).Text
            txtAge.Text = .SubItems(13).Text
            txtOccupation.Text = .SubItems(14).Text
            cmbInsurance.Text = .SubItems(15).Text
            txtInsuranceDetails.Text = .SubItems(16).Text
            cmbReferedBy.Text = .SubItems(17).Text
            cmbReferedFor.Text = .SubItems(18).Text
            txtRbsyNo.Text = .SubItems(19).Text
            cmbServices.Text = .SubItems(20).Text
            cmbDoctorName.Text = .SubItems(21).Text
            txtRemarks.Text = .SubItems(22).Text
            cmbPackageName.Text = .SubItems(24).Text
            cmbPackagePrice.Text = .SubItems(25).Text
            ' Discount starts empty, so Due shows rate minus advance for the loaded visit.
            txtDiscount.Text = ""
            txtAdvance.Text = .SubItems(26).Text
            cmbPaymentMode.Text = .SubItems(27).Text
            cmbReceptionist.Text = .SubItems(29).Text
            txtSalesExecutive.Text = .SubItems(30).Text
        End With
        ' The list's query does not return invoice_no.
        txtInvoiceNo.Text = MCP_CE.Get_Field_Values("invoice_no", "t_patient", " where id = " & CInt(Val(txtRecordID.Text)), Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' A returning patient: a new visit in Add mode, with the MRD number and the details of the
    ''' picked (latest first) visit.
    ''' </summary>
    Private Sub lvSearchList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchList.SelectedIndexChanged
        ' Exits when the selection is cleared, because there is no item to read then.
        If lvSearchList.SelectedItems.Count = 0 Then Exit Sub
        Dim lvItems As ListViewItem = lvSearchList.SelectedItems(0)
        ' The form is cleared and reset to Add mode first, so the new visit gets the next id,
        ' serial and invoice number. Only then are the patient's details copied in.
        MCP.ClearAll(Me)
        Refresh_LV()
        cmbSex.Text = lvItems.SubItems(3).Text
        ' Overwrites the MRD number Refresh_LV just generated, so the new visit keeps the
        ' patient's existing MRD number.
        txtMRDNo.Text = lvItems.SubItems(6).Text
        txtPatientName.Text = lvItems.SubItems(7).Text
        cmbMaritalStatus.Text = lvItems.SubItems(8).Text
        txtGurdianName.Text = lvItems.SubItems(9).Text
        txtAddress.Text = lvItems.SubItems(10).Text
        cmbArea.Text = lvItems.SubItems(11).Text
        txtContactNo.Text = lvItems.SubItems(12).Text
        txtAge.Text = lvItems.SubItems(13).Text
        txtOccupation.Text = lvItems.SubItems(14).Text
        cmbInsurance.Text = lvItems.SubItems(15).Text
        ' Package, payment and staff fields are not copied and must be chosen again for the new
        ' visit.
        txtInsuranceDetails.Text = lvItems.SubItems(16).Text
    End Sub

    Private Sub txtSearchMRD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMRD.TextChanged
        ' The "a." prefix matches the alias used by the query that STRSQL.t_patient builds.
        Search_Patient("a.mrd_no", txtSearchMRD.Text)
    End Sub

    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' Mobile search follows the same path as MRD search, on the contact_no column.
        Search_Patient("a.contact_no", txtSearchMobile.Text)
    End Sub

    ''' <summary>
    ''' Every visit whose column starts with the typed text, latest first.
    ''' </summary>
    Sub Search_Patient(ByVal Column As String, ByVal Search_Text As String)
        ' Empty search text clears the results instead of listing every visit.
        If Search_Text.Length = 0 Then
            lvSearchList.Items.Clear()
            Exit Sub
        End If
        ' The typed text is a prefix: "98" matches "9812..." but not "1989". Quotes are doubled
        ' before the text goes into the literal, and ordering by id descending puts the latest
        ' visit first.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where " & Column & " Like '" & Replace(Search_Text, "'", "''") & "%' order by a.id desc"), "Record ID", lvSearchList, Connnayan_hospital)
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel do the same thing: clear every field and return to Add mode for the
        ' picked day.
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
    ''' Age, discount and advance are whole numbers (int columns).
    ''' </summary>
    Private Sub Digits_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAge.KeyPress, txtDiscount.KeyPress, txtAdvance.KeyPress
        ' Digits and control keys such as Backspace pass, and every other key is dropped before it
        ' reaches the box.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Every Check_ function follows one pattern: a non-empty field clears its error icon and
    ''' returns True, and an empty one sets "This field is required." and returns False.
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
    Function Check_cmbSex() As Boolean
        If cmbSex.Text.Length > 0 Then
            err1.SetError(cmbSex, String.Empty)
            Return True
        End If
        err1.SetError(cmbSex, "This field is required.")
        Return False
    End Function
    Function Check_txtAge() As Boolean
        If txtAge.Text.Length > 0 Then
            err1.SetError(txtAge, String.Empty)
            Return True
        End If
        err1.SetError(txtAge, "This field is required.")
        Return False
    End Function
    Function Check_txtContactNo() As Boolean
        If txtContactNo.Text.Length > 0 Then
            err1.SetError(txtContactNo, String.Empty)
            Return True
        End If
        err1.SetError(txtContactNo, "This field is required.")
        Return False
    End Function
    Function Check_cmbDoctorName() As Boolean
        If cmbDoctorName.Text.Length > 0 Then
            err1.SetError(cmbDoctorName, String.Empty)
            Return True
        End If
        err1.SetError(cmbDoctorName, "This field is required.")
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
    ''' <summary>
    ''' Save, edit and delete all call this check, and the order below fixes which field is reported
    ''' first.
    ''' </summary>
    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first empty field, which alone gets the error icon.
        If Check_txtMRDNo() AndAlso Check_txtPatientName() AndAlso Check_cmbSex() AndAlso Check_txtAge() AndAlso Check_txtContactNo() AndAlso Check_cmbDoctorName() AndAlso Check_cmbPackageName() AndAlso Check_cmbPackagePrice() Then
            Return True
        End If
        Return False
    End Function
End Class
