''' <summary>
''' The master-list screens: each lists its table with the default rows, adds, edits and
''' deletes a row, and refuses an empty required field; the rows are offered on the screens that read them.
''' </summary>
<TestFixture>
Public Class MasterListTests

    <SetUp>
    Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>The one-field screens: list, refuse empty, add, edit, delete.</summary>
    Private Shared Sub CheckOneField(ByVal f As Form, ByVal box As TextBox, ByVal lv As ListView, ByVal err1 As ErrorProvider, ByVal table As String, ByVal column As String)
        ' The steps run in a fixed order on a single row: the refused Add must leave the table as
        ' it was, the Add creates exactly one row, the Edit renames that same row, and the Delete
        ' removes it. So the table ends with the count it started with.
        f.Show()
        Pump()
        ' The starting count is read from the database rather than fixed, so one helper serves
        ' every table whatever its default rows. For example, a table with four defaults must list
        ' four items here and hold four rows again at the end.
        Dim before As Integer = Count("select * from " & table)
        Assert.That(lv.Items.Count, Iz.EqualTo(before), "default rows listed")

        ' A blank box with Add must set the required-field error on that box. The count check that
        ' follows proves that no row was written despite the refusal.
        box.Text = ""
        Click(f, "btn_Add")
        Assert.That(err1.GetError(box), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from " & table), Iz.EqualTo(before), "nothing saved")

        box.Text = "Test Entry"
        Click(f, "btn_Add")
        ' The where clause counts only the typed value, so default rows never affect this check. A
        ' count of 1 also rules out a double insert.
        Assert.That(Count("select * from " & table & " where " & column & " = 'Test Entry'"), Iz.EqualTo(1))
        Assert.That(Listed(lv, 1, "Test Entry"), Iz.True)

        ' Picking the row must load its text back into the box. Edit then acts on the picked row,
        ' which is why the pick comes before the text is changed.
        PickRow(lv, 1, "Test Entry")
        Assert.That(box.Text, Iz.EqualTo("Test Entry"))
        box.Text = "Test Entry Changed"
        Click(f, "btn_Edit")
        ' Read together, these two counts show an update in place: one row carries the new text
        ' and none is left with the old text, so Edit did not insert a second row.
        Assert.That(Count("select * from " & table & " where " & column & " = 'Test Entry Changed'"), Iz.EqualTo(1))
        Assert.That(Count("select * from " & table & " where " & column & " = 'Test Entry'"), Iz.EqualTo(0))

        ' This pick only succeeds if the list was refilled after Edit, because the list must now
        ' show the renamed text.
        PickRow(lv, 1, "Test Entry Changed")
        Click(f, "btn_Delete")
        ' The count is back to its starting value, so the single row added above is the only row
        ' the Delete removed.
        Assert.That(Count("select * from " & table), Iz.EqualTo(before))
        Assert.That(Listed(lv, 1, "Test Entry Changed"), Iz.False)
        ' Nothing may have been gathered in Errors across the whole add, edit and delete sequence.
        Assert.That(Errors, Iz.Empty)
    End Sub

    <Test> Public Sub AreaLocalityMaintainsAreas()
        Dim f As New AreaLocality
        ' The helper joins the table and column names straight into its SQL, so they must match
        ' the schema exactly. The same holds for every call below.
        CheckOneField(f, f.txtAreaName, f.lv_m_area, f.err1, "m_area", "area_name")
    End Sub

    <Test> Public Sub PatientTypeMaintainsTypes()
        Dim f As New frmPatientType
        CheckOneField(f, f.txtPatientType, f.lv_m_patient_type, f.err1, "m_patient_type", "patient_type")
    End Sub

    <Test> Public Sub ServicesMaintainsServices()
        Dim f As New frmServices
        CheckOneField(f, f.txtServiceName, f.lv_m_services, f.err1, "m_services", "service_name")
    End Sub

    <Test> Public Sub OTStatusMaintainsStatuses()
        Dim f As New frmOTStatus
        CheckOneField(f, f.txtOTStatus, f.lv_m_ot_status, f.err1, "m_ot_status", "ot_status")
    End Sub

    <Test> Public Sub PaymentModeMaintainsModes()
        Dim f As New frmPaymentMode
        CheckOneField(f, f.txtPaymentMode, f.lv_m_payment_mode, f.err1, "m_payment_mode", "payment_mode")
    End Sub

    <Test> Public Sub SurgicalProcedureMaintainsProcedures()
        Dim f As New frmSurgicalProcedure
        CheckOneField(f, f.txtSurgicalProcedure, f.lv_m_surgical_procedure, f.err1, "m_surgical_procedure", "surgical_procedure")
    End Sub

    <Test> Public Sub AdviceListsMaintainsAdvice()
        Dim f As New frmAdviceLists
        CheckOneField(f, f.txtAdviceList, f.lv_m_advice_list, f.err1, "m_advice_list", "advice_list")
    End Sub

    <Test> Public Sub InsTypeMaintainsTypes()
        Dim f As New frmInsType
        CheckOneField(f, f.txtInsuranceType, f.lv_m_ins_type, f.err1, "m_ins_type", "insurance_type")
    End Sub

    <Test> Public Sub InsPolicyTypeMaintainsTypes()
        Dim f As New frmInsPolicyType
        CheckOneField(f, f.txtPolicyType, f.lv_m_ins_policy_type, f.err1, "m_ins_policy_type", "policy_type")
    End Sub

    <Test> Public Sub InsCompanyMaintainsCompanies()
        Dim f As New frmInsCompany
        CheckOneField(f, f.txtCompanyName, f.lv_m_ins_company, f.err1, "m_ins_company", "company_name")
    End Sub

    <Test> Public Sub ExpensesMaintainsExpenseTypes()
        Dim f As New frmExpenses
        CheckOneField(f, f.txtExpenses, f.lv_m_expenses, f.err1, "m_expenses", "expenses")
    End Sub

    <Test> Public Sub MedicineUnitMaintainsUnits()
        Dim f As New frmMedicineUnit
        ' Medicine units need a name and a quantity, so the one-field helper does not fit this
        ' screen. The listing must show the three default units.
        f.Show()
        Pump()
        Assert.That(f.lv_m_medicine_unit.Items.Count, Iz.EqualTo(3))
        f.txtUnitName.Text = "Strip"
        Click(f, "btn_Add")
        ' With only the name filled in, the error lands on the quantity box, and the table stays
        ' at its three defaults.
        Assert.That(f.err1.GetError(f.txtQuantityPerUnit), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from m_medicine_unit"), Iz.EqualTo(3))

        ' The name is typed again, so the second Add does not depend on what the refused Add left
        ' in the box.
        f.txtUnitName.Text = "Strip"
        f.txtQuantityPerUnit.Text = "10"
        Click(f, "btn_Add")
        ' The typed text "10" must come back as the number 10, so the quantity column holds a
        ' number rather than the typed string.
        Assert.That(Query("select quantity_per_unit from m_medicine_unit where unit_name = 'Strip'").Rows(0)(0), Iz.EqualTo(10))
        PickRow(f.lv_m_medicine_unit, 1, "Strip")
        f.txtQuantityPerUnit.Text = "15"
        Click(f, "btn_Edit")
        ' The unit name stays the key of this query while Edit changes the picked row's quantity
        ' from 10 to 15.
        Assert.That(Query("select quantity_per_unit from m_medicine_unit where unit_name = 'Strip'").Rows(0)(0), Iz.EqualTo(15))
        PickRow(f.lv_m_medicine_unit, 1, "Strip")
        Click(f, "btn_Delete")
        ' After the Delete the table is back at three rows and the list no longer shows the added
        ' unit.
        Assert.That(Count("select * from m_medicine_unit"), Iz.EqualTo(3))
        Assert.That(Listed(f.lv_m_medicine_unit, 1, "Strip"), Iz.False)
    End Sub

    <Test> Public Sub ManufacturerMaintainsCompanies()
        Dim f As New frmManufacturer
        f.Show()
        Pump()
        ' The form fills the code box when it opens. With the ten default companies it must
        ' propose 011.
        Assert.That(f.lv_m_manufacturer_company.Items.Count, Iz.EqualTo(10))
        Assert.That(f.txtCompanyCode.Text, Iz.EqualTo("011"), "next code proposed")
        ' Add with the proposed code but no company name is refused, and the count stays at ten.
        Click(f, "btn_Add")
        Assert.That(f.err1.GetError(f.txtCompanyName), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from m_manufacturer_company"), Iz.EqualTo(10))

        f.txtCompanyName.Text = "CIPLA"
        Click(f, "btn_Add")
        ' The saved row carries code 011 although no code was typed, so the code is taken from the
        ' proposed box.
        Assert.That(Count("select * from m_manufacturer_company where company_code = '011' and company_name = 'CIPLA'"), Iz.EqualTo(1))
        PickRow(f.lv_m_manufacturer_company, 2, "CIPLA")
        f.txtCompanyName.Text = "CIPLA LTD"
        Click(f, "btn_Edit")
        ' Edit keeps code 011 and changes only the name, so the code and name together still match
        ' exactly one row.
        Assert.That(Count("select * from m_manufacturer_company where company_code = '011' and company_name = 'CIPLA LTD'"), Iz.EqualTo(1))
        PickRow(f.lv_m_manufacturer_company, 2, "CIPLA LTD")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from m_manufacturer_company"), Iz.EqualTo(10))
    End Sub

    <Test> Public Sub ExpensesDetailsRecordsTheDaysExpenses()
        Dim f As New frmExpensesDetails
        f.Show()
        Pump()
        ' The expense type is chosen but no amount is given, so Add must be refused.
        ' t_expenses_details starts with no rows, so the count after the refusal is 0.
        f.cmbExpenses.Text = "FUEL"
        Click(f, "btn_Add")
        Assert.That(f.err1.GetError(f.txtAmountPaid), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from t_expenses_details"), Iz.EqualTo(0))

        f.cmbExpenses.Text = "FUEL"
        f.txtAmountPaid.Text = "250"
        f.txtDescription.Text = "Generator diesel"
        Click(f, "btn_Add")
        ' Only one row exists, so reading row 0 needs no filter.
        Dim row As DataRow = Query("select exp_id, exp_name, amount_paid from t_expenses_details").Rows(0)
        ' The row holds the expense id, the chosen type and the amount of 250, which is stored as
        ' a number.
        Assert.That({row(0), row(1), row(2)}, Iz.EqualTo({2, "FUEL", 250}))
        ' The day's list shows the new row, found by the description that was typed.
        Assert.That(Listed(f.lv_t_expenses_details, 5, "Generator diesel"), Iz.True, "in the day's list")

        PickRow(f.lv_t_expenses_details, 5, "Generator diesel")
        ' Picking the listed row loads the expense type back into the combo.
        Assert.That(f.cmbExpenses.Text, Iz.EqualTo("FUEL"))
        f.txtAmountPaid.Text = "300"
        Click(f, "btn_Edit")
        ' Edit changes the single row's amount from 250 to 300.
        Assert.That(Query("select amount_paid from t_expenses_details").Rows(0)(0), Iz.EqualTo(300))
        PickRow(f.lv_t_expenses_details, 5, "Generator diesel")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from t_expenses_details"), Iz.EqualTo(0))
        ' Both the table and the day's list are empty again after the Delete.
        Assert.That(f.lv_t_expenses_details.Items.Count, Iz.EqualTo(0))
    End Sub

    <Test> Public Sub EmailListMaintainsGroupsAndAddresses()
        Dim f As New frmEmailList
        f.Show()
        Pump()
        ' The default group must already be listed when the screen opens.
        Assert.That(Listed(f.lv_m_email_group, 1, "Group1"), Iz.True)
        f.txtGroupName.Text = "Doctors"
        Click(f, "btn_G_Add")
        Assert.That(Count("select * from m_email_group where group_name = 'Doctors'"), Iz.EqualTo(1))
        ' A group saved on this screen must be offered at once in the same form's group combo,
        ' without reopening the form.
        Assert.That(f.cmbGroupName.Items.Contains("Doctors"), Iz.True, "group offered for addresses")

        f.cmbGroupName.Text = "Doctors"
        f.txtPersonName.Text = "Dr. Test"
        Click(f, "btn_Add")
        ' An address without an email is refused, and the new group still has no addresses.
        Assert.That(f.err1.GetError(f.txtEmailId), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from t_email_list where group_name = 'Doctors'"), Iz.EqualTo(0))
        f.txtEmailId.Text = "dr.test@example.org"
        Click(f, "btn_Add")
        ' All three fields must match together, so the group, the person and the email are each
        ' stored from their own box.
        Assert.That(Count("select * from t_email_list where group_name = 'Doctors' and person_name = 'Dr. Test' and email_id = 'dr.test@example.org'"), Iz.EqualTo(1))
        Assert.That(Listed(f.lv_t_email_list, 3, "dr.test@example.org"), Iz.True)

        PickRow(f.lv_t_email_list, 3, "dr.test@example.org")
        f.txtEmailId.Text = "doctor@example.org"
        Click(f, "btn_Edit")
        ' Edit changes the email of the picked address and keeps it in the same group.
        Assert.That(Count("select * from t_email_list where email_id = 'doctor@example.org' and group_name = 'Doctors'"), Iz.EqualTo(1))
        PickRow(f.lv_t_email_list, 3, "doctor@example.org")
        Click(f, "btn_Delete")
        ' The group is empty again before its own Edit and Delete below.
        Assert.That(Count("select * from t_email_list where group_name = 'Doctors'"), Iz.EqualTo(0))

        PickRow(f.lv_m_email_group, 1, "Doctors")
        f.txtGroupName.Text = "Surgeons"
        Click(f, "btn_G_Edit")
        Assert.That(Count("select * from m_email_group where group_name = 'Surgeons'"), Iz.EqualTo(1))
        PickRow(f.lv_m_email_group, 1, "Surgeons")
        Click(f, "btn_G_Delete")
        ' Neither name remains. The rename left no copy under the old name, and the Delete removed
        ' the renamed row.
        Assert.That(Count("select * from m_email_group where group_name in ('Doctors', 'Surgeons')"), Iz.EqualTo(0))
        Assert.That(Errors, Iz.Empty)
    End Sub

    <Test> Public Sub AddEmployeeMaintainsStaff()
        Dim f As New frmAddEmployee
        f.Show()
        Pump()
        ' The screen lists the nine default employees.
        Assert.That(f.lv_t_employee_list.Items.Count, Iz.EqualTo(9))
        f.cmbEmpGroup.Text = "Nurse"
        ' Choosing a group makes the form propose an id. With the default rows, the Nurse group
        ' must give NUR010.
        Assert.That(f.txtEmpId.Text, Iz.EqualTo("NUR010"), "employee id proposed")
        ' The proposed id is cleared so that the id itself is shown to be required.
        f.txtEmpId.Text = ""
        f.txtEmpName.Text = "Test Nurse"
        Click(f, "btn_Add")
        Assert.That(f.err1.GetError(f.txtEmpId), Iz.EqualTo("This field is required."))
        Assert.That(Count("select * from t_employee_list"), Iz.EqualTo(9))

        ' The proposed id is typed back in, so the saved row can be checked under NUR010.
        f.txtEmpId.Text = "NUR010"
        f.txtCity.Text = "Asansol"
        Click(f, "btn_Add")
        Assert.That(Count("select * from t_employee_list where emp_id = 'NUR010' and emp_group = 'Nurse' and emp_name = 'Test Nurse' and city = 'Asansol'"), Iz.EqualTo(1))
        PickRow(f.lv_t_employee_list, 1, "NUR010")
        ' Picking the employee by id loads its group back into the combo.
        Assert.That(f.cmbEmpGroup.Text, Iz.EqualTo("Nurse"))
        f.txtEmpName.Text = "Head Nurse"
        Click(f, "btn_Edit")
        Assert.That(Count("select * from t_employee_list where emp_id = 'NUR010' and emp_name = 'Head Nurse'"), Iz.EqualTo(1))
        PickRow(f.lv_t_employee_list, 1, "NUR010")
        Click(f, "btn_Delete")
        ' After the Delete the table is back at its nine default rows.
        Assert.That(Count("select * from t_employee_list"), Iz.EqualTo(9))
        Assert.That(Errors, Iz.Empty)
    End Sub

    <Test> Public Sub NewPaymentModeIsOfferedInSale()
        Dim f As New frmPaymentMode
        f.Show()
        Pump()
        f.txtPaymentMode.Text = "UPI"
        Click(f, "btn_Add")
        ' The sale form is created after the Add, so its payment combo is filled from the table as
        ' it stands after the new mode was saved.
        Dim sale As New frmSale
        sale.Show()
        Pump()
        ' The combo is found by name and must hold the exact string that was added.
        Assert.That(Ctl(sale, "cmbPaymentMode").Items.Contains("UPI"), Iz.True)
    End Sub

    <Test> Public Sub NewInsuranceTypeAndCompanyAreOfferedInPatientInsurance()
        Dim t As New frmInsType
        t.Show()
        Pump()
        t.txtInsuranceType.Text = "GROUP MEDICLAIM"
        Click(t, "btn_Add")
        Dim c As New frmInsCompany
        c.Show()
        Pump()
        c.txtCompanyName.Text = "TEST TPA LTD"
        Click(c, "btn_Add")
        Dim p As New frmPatientInsurance
        p.Show()
        Pump()
        ' Rows added on two separate master screens must both be offered by the insurance form
        ' opened after them.
        Assert.That(Ctl(p, "cmbInsuranceType").Items.Contains("GROUP MEDICLAIM"), Iz.True)
        Assert.That(Ctl(p, "cmbInsuranceCompany").Items.Contains("TEST TPA LTD"), Iz.True)
    End Sub

    <Test> Public Sub NewEmployeeIsOfferedInTimeSheet()
        Dim f As New frmAddEmployee
        f.Show()
        Pump()
        f.cmbEmpGroup.Text = "Doctor"
        f.txtEmpName.Text = "Dr. New Doctor"
        ' No id is typed here, so Add saves the employee under the id the form proposes for the
        ' Doctor group.
        Click(f, "btn_Add")
        Dim ts As New frmTimeSheet
        ts.Show()
        Pump()
        ' The time sheet fills its name combo from the chosen group, so the group is set first and
        ' pumped before the names are read.
        Ctl(ts, "cmbEmpGroup").Text = "Doctor"
        Pump()
        ' The items are id/name pairs. The new doctor must appear under DOC010, which means the id
        ' proposed on the other form reached the table.
        Assert.That(CType(Ctl(ts, "cmbEmpName"), ComboBox).Items.Cast(Of KeyValuePair(Of String, String))().Contains(New KeyValuePair(Of String, String)("DOC010", "Dr. New Doctor")), Iz.True)
    End Sub

End Class
