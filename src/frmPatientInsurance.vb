' Maintains patient insurance records in t_patient_insurance from one form. Rows for the date in
' dtpDate are listed. Selecting a row loads it into the fields and switches the form to edit mode,
' and Add, Edit and Delete write the fields back through the form's one connection. The text of
' lbl_Mode is the only mode flag: Refresh_LV sets "Add", and row selection sets "Edit / Delete",
' which Edit and Delete require. A second list, lv_patients, is filtered by search date, MRD
' number, mobile number or insurance flag, and picking a patient there copies the MRD number and
' name into the form.
Imports System.Data.SqlServerCe

Public Class frmPatientInsurance
    ''' <summary>
    ''' One connection serves the form for its whole life. Each command opens it only when it is
    ''' closed and closes it afterwards, and the Disposed handler releases it. New commands must
    ''' keep this open-then-close pattern so the next caller finds the connection closed.
    ''' </summary>
    Dim Connnayan_hospital As New System.Data.SqlServerCe.SqlCeConnection(MCP.cn())


    Private Sub frmPatientInsurance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Refresh_LV runs first so Add mode and the next record ID are set before the lookups and
        ' the patient list are loaded.
        Refresh_LV()

        ' The three lookup combos are each loaded by naming a column and its master table, using
        ' the shared connection.
        Fill_Combo_Single_Item(cmbInsuranceType, "insurance_type", "m_ins_type", "", Connnayan_hospital)
        Fill_Combo_Single_Item(cmbInsuranceCompany, "company_name", "m_ins_company", "", Connnayan_hospital)
        Fill_Combo_Single_Item(cmbPolicyType, "policy_type", "m_ins_policy_type", "", Connnayan_hospital)


        ' The patient list is keyed to dtp_S_Date, not dtpDate. The date is rendered as a
        ' two-digit day, three-letter English month and four-digit year, the same text every
        ' search handler below passes.
        clsLV.Patient_Records(dtp_S_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lv_patients, Connnayan_hospital)
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Add does not check lbl_Mode, so it inserts a new row even while an existing row is
            ' loaded for editing. The id column is not part of the insert, so the stored ID does
            ' not come from txtRecordID.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand()
                ' Parameters are bound by name, but the column list, the values list and the With
                ' block below must all change together when a column is added.
                cmd.CommandText = "Insert into t_patient_insurance(mrd_no, patient_name, insurance_type, insurance_company, policy_type, policy_no, insurance_validity, policy_amount, policy_holder_name, relation, sum_insured, company_pay, company_pay_details, date, claim_amount, claim_submitted, pc_ref_no, user_id, remarks) Values (@mrd_no, @patient_name, @insurance_type, @insurance_company, @policy_type, @policy_no, @insurance_validity, @policy_amount, @policy_holder_name, @relation, @sum_insured, @company_pay, @company_pay_details, @date, @claim_amount, @claim_submitted, @pc_ref_no, @user_id, @remarks)"
                cmd.Connection = Connnayan_hospital
                
                With cmd.Parameters
                    .AddWithValue("@mrd_no", txtMrdNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@insurance_type", cmbInsuranceType.Text)
                    .AddWithValue("@insurance_company", cmbInsuranceCompany.Text)
                    .AddWithValue("@policy_type", cmbPolicyType.Text)
                    .AddWithValue("@policy_no", txtPolicyNo.Text)
                    .AddWithValue("@insurance_validity", txtInsuranceValidity.Text)
                    .AddWithValue("@policy_amount", txtPolicyAmount.Text)
                    .AddWithValue("@policy_holder_name", txtPolicyHolderName.Text)
                    .AddWithValue("@relation", txtRelation.Text)
                    .AddWithValue("@sum_insured", txtSumInsured.Text)
                    .AddWithValue("@company_pay", cmbCompanyPay.Text)
                    .AddWithValue("@company_pay_details", txtCompanyPayDetails.Text)
                    ' Only the date part is stored, with the time at midnight.
                    .AddWithValue("@date", dtpDate.Value.Date)
                    .AddWithValue("@claim_amount", txtClaimAmount.Text)
                    .AddWithValue("@claim_submitted", cmbClaimSubmitted.Text)
                    ' PC_Ref_No is defined outside this form and is written unchanged on every
                    ' insert and update.
                    .AddWithValue("@pc_ref_no", PC_Ref_No)
                    ' Both Add and Edit always write NULL for user_id.
                    .AddWithValue("@user_id", DBNull.Value)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With

                ' The connection is a shared field and is opened only when closed. If
                ' ExecuteNonQuery throws, the Catch block closes it.
                If (Connnayan_hospital.State = ConnectionState.Closed) Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                                
                ' ClearAll runs before Refresh_LV so that the Add mode and next record ID set by
                ' Refresh_LV are what stays on screen.
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            Connnayan_hospital.Close()
            ' The message box shows both the short message and the full exception text, including
            ' the stack trace.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit acts only in "Edit / Delete" mode, which only a selection in
            ' lv_t_patient_insurance sets. In Add mode the click does nothing and shows no
            ' message.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand()
                ' The row is chosen by Val(txtRecordID.Text). Val reads the leading digits, so
                ' "007" gives 7 and an empty box gives 0. Every column, mrd_no included, is
                ' rewritten from the form.
                cmd.CommandText = "UPDATE t_patient_insurance  SET  mrd_no= @mrd_no, patient_name= @patient_name, insurance_type= @insurance_type, insurance_company= @insurance_company, policy_type= @policy_type, policy_no= @policy_no, insurance_validity= @insurance_validity, policy_amount= @policy_amount, policy_holder_name= @policy_holder_name, relation= @relation, sum_insured= @sum_insured, company_pay= @company_pay, company_pay_details= @company_pay_details, date= @date, claim_amount= @claim_amount, claim_submitted= @claim_submitted, pc_ref_no= @pc_ref_no, user_id= @user_id, remarks= @remarks where  id = " & Val(txtRecordID.Text) & ""
                cmd.Connection = Connnayan_hospital
                
                With cmd.Parameters
                    .AddWithValue("@mrd_no", txtMrdNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@insurance_type", cmbInsuranceType.Text)
                    .AddWithValue("@insurance_company", cmbInsuranceCompany.Text)
                    .AddWithValue("@policy_type", cmbPolicyType.Text)
                    .AddWithValue("@policy_no", txtPolicyNo.Text)
                    .AddWithValue("@insurance_validity", txtInsuranceValidity.Text)
                    .AddWithValue("@policy_amount", txtPolicyAmount.Text)
                    .AddWithValue("@policy_holder_name", txtPolicyHolderName.Text)
                    .AddWithValue("@relation", txtRelation.Text)
                    .AddWithValue("@sum_insured", txtSumInsured.Text)
                    .AddWithValue("@company_pay", cmbCompanyPay.Text)
                    .AddWithValue("@company_pay_details", txtCompanyPayDetails.Text)
                    .AddWithValue("@date", dtpDate.Value.Date)
                    .AddWithValue("@claim_amount", txtClaimAmount.Text)
                    .AddWithValue("@claim_submitted", cmbClaimSubmitted.Text)
                    .AddWithValue("@pc_ref_no", PC_Ref_No)
                    .AddWithValue("@user_id", DBNull.Value)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With

                If (Connnayan_hospital.State = ConnectionState.Closed) Then Connnayan_hospital.Open()
                ' If no row has that id, the update affects zero rows without raising an error, so
                ' the success message still appears.
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                
                MsgBox("Record updated successfully.")
                ClearAll(Me)
                Refresh_LV()
                End If

            End If
        Catch ex As Exception
            Connnayan_hospital.Close()
            MsgBox(ex.Message & ex.ToString)

        End Try
    End Sub

    Private Sub frmPatientInsurance_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Disposal ends the shared connection's life, so no handler may touch it after the form is
        ' disposed.
        Connnayan_hospital.Dispose()
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Delete needs Edit mode and a full Validate_Entry pass. A loaded row with a required
            ' field cleared cannot be deleted until that field is filled again. No confirmation is
            ' asked, and the query runs through ExcuteQuery with the shared connection.
            If Validate_Entry() = True Then
                ExcuteQuery("delete from t_patient_insurance where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    Sub Refresh_LV()        
        ' Resetting the label to "Add" is what stops Edit and Delete from acting after a save,
        ' refresh or cancel.
        lbl_Mode.Text = "Add"
        ' The next ID is padded to at least three digits, so 7 shows as "007" and 1234 stays
        ' "1234".
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_patient_insurance", Connnayan_hospital, Nothing), "000")
        ' Lists only records whose stored date, rendered with SQL style 106 (day, abbreviated
        ' month, four-digit year), equals the picker date formatted as "dd MMM yyyy" with the
        ' invariant culture's English month abbreviations, as style 106 gives them.
        Fill_ListView(STRSQL.t_patient_insurance(" where CONVERT(nvarchar(15), a.date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lv_t_patient_insurance, Connnayan_hospital)

        ' These widths assume at least twenty columns, indexes 0 to 19, matching the subitems the
        ' selection handler reads. With fewer columns, the indexing here raises an out-of-range
        ' error.
        With lv_t_patient_insurance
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
            .Columns(18).Width = 100
            .Columns(19).Width = 100
        End With

    End Sub

    Private Sub lv_t_patient_insurance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_patient_insurance.SelectedIndexChanged
        ' Clearing a selection also raises this event with nothing selected, and the count check
        ' leaves the fields untouched in that case.
        If lv_t_patient_insurance.SelectedItems.Count <> 0 Then
            With lv_t_patient_insurance.SelectedItems.Item(0)
                lbl_Mode.Text = "Edit / Delete"
                ' Subitems 0 to 16 map in order to the form fields, 17 and 18 are not loaded, and
                ' 19 fills the remarks.
                txtRecordID.Text = .SubItems(0).Text
                txtMrdNo.Text = .SubItems(1).Text
                txtPatientName.Text = .SubItems(2).Text
                cmbInsuranceType.Text = .SubItems(3).Text
                cmbInsuranceCompany.Text = .SubItems(4).Text
                cmbPolicyType.Text = .SubItems(5).Text
                txtPolicyNo.Text = .SubItems(6).Text
                txtInsuranceValidity.Text = .SubItems(7).Text
                txtPolicyAmount.Text = .SubItems(8).Text
                txtPolicyHolderName.Text = .SubItems(9).Text
                txtRelation.Text = .SubItems(10).Text
                txtSumInsured.Text = .SubItems(11).Text
                cmbCompanyPay.Text = .SubItems(12).Text
                txtCompanyPayDetails.Text = .SubItems(13).Text
                ' Convert.ToDateTime parses the displayed text with the current culture, so the
                ' list must show dates in a form that culture can read back.
                dtpDate.Value = Convert.ToDateTime(.SubItems(14).Text)
                txtClaimAmount.Text = .SubItems(15).Text
                cmbClaimSubmitted.Text = .SubItems(16).Text
                txtRemarks.Text = .SubItems(19).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel do the same thing: they discard the fields and return to Add mode
        ' with a fresh next ID.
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

    Private Sub txtMrdNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrdNo.KeyPress
        ' Each Enter handler moves focus one step along the entry order: MRD number, patient name,
        ' type, company, policy type, policy number, validity, amount, holder, relation, sum
        ' insured, company pay, pay details, then dtpDate. The Enter key itself is not marked
        ' handled.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPatientName.Focus()
        End If
    End Sub

    Private Sub txtPatientName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPatientName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbInsuranceType.Focus()
        End If
    End Sub

    Private Sub cmbInsuranceType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbInsuranceType.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbInsuranceCompany.Focus()
        End If
    End Sub

    Private Sub cmbInsuranceCompany_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbInsuranceCompany.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbPolicyType.Focus()
        End If
    End Sub

    Private Sub cmbPolicyType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPolicyType.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPolicyNo.Focus()
        End If
    End Sub

    Private Sub txtPolicyNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPolicyNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtInsuranceValidity.Focus()
        End If
    End Sub

    Private Sub txtInsuranceValidity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInsuranceValidity.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPolicyAmount.Focus()
        End If
    End Sub

    Private Sub txtPolicyAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPolicyAmount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPolicyHolderName.Focus()
        End If

        ' ChrW(Keys.Enter) is a control character, so Enter still passes after the focus moves. Decimal
        ' points and minus signs are blocked, so typed amounts are whole numbers.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPolicyHolderName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPolicyHolderName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRelation.Focus()
        End If
    End Sub

    Private Sub txtRelation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRelation.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtSumInsured.Focus()
        End If
    End Sub

    Private Sub txtSumInsured_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSumInsured.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbCompanyPay.Focus()
        End If

        ' The sum insured uses the same digit-only rule as the policy amount: digits, Backspace
        ' and other control characters pass, and anything else is dropped.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub cmbCompanyPay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCompanyPay.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCompanyPayDetails.Focus()
        End If
    End Sub

    Private Sub txtCompanyPayDetails_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompanyPayDetails.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            dtpDate.Focus()
        End If
    End Sub

    Private Sub txtClaimAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaimAmount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbClaimSubmitted.Focus()
        End If

        ' The claim amount is limited to digits in the same way, and it is also a required field
        ' in Validate_Entry.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtUserId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRemarks.Focus()
        End If
    End Sub

#Region "Validation Check"

    ''' <summary>
    ''' Required means non-empty only, so a single space passes because Length counts it. A pass
    ''' clears the field's error text, and a failure sets "This field is required.".
    ''' </summary>
    Function Check_txtMrdNo() As Boolean
        Dim i As Integer = txtMrdNo.Text.Length
        If i > 0 Then
            err1.SetError(txtMrdNo, String.Empty)
            Return True
        Else
            err1.SetError(txtMrdNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtPatientName() As Boolean
        Dim i As Integer = txtPatientName.Text.Length
        If i > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        Else
            err1.SetError(txtPatientName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbInsuranceType() As Boolean
        Dim i As Integer = cmbInsuranceType.Text.Length
        If i > 0 Then
            err1.SetError(cmbInsuranceType, String.Empty)
            Return True
        Else
            err1.SetError(cmbInsuranceType, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbInsuranceCompany() As Boolean
        Dim i As Integer = cmbInsuranceCompany.Text.Length
        If i > 0 Then
            err1.SetError(cmbInsuranceCompany, String.Empty)
            Return True
        Else
            err1.SetError(cmbInsuranceCompany, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbPolicyType() As Boolean
        Dim i As Integer = cmbPolicyType.Text.Length
        If i > 0 Then
            err1.SetError(cmbPolicyType, String.Empty)
            Return True
        Else
            err1.SetError(cmbPolicyType, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtPolicyNo() As Boolean
        Dim i As Integer = txtPolicyNo.Text.Length
        If i > 0 Then
            err1.SetError(txtPolicyNo, String.Empty)
            Return True
        Else
            err1.SetError(txtPolicyNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtInsuranceValidity() As Boolean
        Dim i As Integer = txtInsuranceValidity.Text.Length
        If i > 0 Then
            err1.SetError(txtInsuranceValidity, String.Empty)
            Return True
        Else
            err1.SetError(txtInsuranceValidity, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtPolicyHolderName() As Boolean
        Dim i As Integer = txtPolicyHolderName.Text.Length
        If i > 0 Then
            err1.SetError(txtPolicyHolderName, String.Empty)
            Return True
        Else
            err1.SetError(txtPolicyHolderName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtClaimAmount() As Boolean
        Dim i As Integer = txtClaimAmount.Text.Length
        If i > 0 Then
            err1.SetError(txtClaimAmount, String.Empty)
            Return True
        Else
            err1.SetError(txtClaimAmount, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first failing check, so only that field gets its error marker while
        ' later fields keep whatever marker they had. For example, with the MRD number filled and
        ' the patient name empty, the name is flagged and the policy number is never checked.
        ' Amount, relation, sum insured, company pay and claim submitted are not checked. On
        ' failure the function ends without Return and yields False, the Boolean default.
        If Check_txtMrdNo() = True AndAlso Check_txtPatientName() = True AndAlso Check_cmbInsuranceType() = True AndAlso Check_cmbInsuranceCompany() = True AndAlso Check_cmbPolicyType() = True AndAlso Check_txtPolicyNo() = True AndAlso Check_txtInsuranceValidity() = True AndAlso Check_txtPolicyHolderName() = True Then
            If Check_txtClaimAmount() = True Then
                Return True
            End If
        End If
    End Function

#End Region

    ''' <summary>
    ''' Changing the search date lists that date's patients with no extra condition, which drops any
    ''' MRD, mobile or insurance filter applied before.
    ''' </summary>
    Private Sub dtp_S_Date_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp_S_Date.ValueChanged
        clsLV.Patient_Records(dtp_S_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lv_patients, Connnayan_hospital)
    End Sub

    Private Sub txt_S_MRDNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_S_MRDNo.TextChanged
        ' Each keystroke queries again with a prefix match that starts with " and ", narrowing the
        ' search-date listing. Apostrophes are doubled, so 12'3 is sent as 12''3. An empty box
        ' gives Like '%', which matches every non-null MRD number.
        clsLV.Patient_Records(dtp_S_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.mrd_no Like '" & Replace(txt_S_MRDNo.Text, "'", "''") & "%'", lv_patients, Connnayan_hospital)
    End Sub

    Private Sub txt_S_MobileNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_S_MobileNo.TextChanged
        ' The mobile search works the same way on contact_no. Each search box replaces the other's
        ' filter instead of combining with it.
        clsLV.Patient_Records(dtp_S_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.contact_no Like '" & Replace(txt_S_MobileNo.Text, "'", "''") & "%'", lv_patients, Connnayan_hospital)
    End Sub

    Private Sub cmb_S_have_insurance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_S_have_insurance.SelectedIndexChanged
        ' This filter is an exact match on the insurance column, with the same apostrophe
        ' doubling.
        clsLV.Patient_Records(dtp_S_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.insurance = '" & Replace(cmb_S_have_insurance.Text, "'", "''") & "'", lv_patients, Connnayan_hospital)
    End Sub

    Private Sub lv_patients_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_patients.SelectedIndexChanged
        If lv_patients.SelectedItems.Count <> 0 Then
            With lv_patients.SelectedItems.Item(0)
                ' Subitems 6 and 7 of the patient list supply the MRD number and name. The other
                ' insurance fields are left as they are, so a patient can be picked before or
                ' after filling them.
                txtMrdNo.Text = .SubItems(6).Text
                txtPatientName.Text = .SubItems(7).Text
            End With
        End If
    End Sub
End Class
