''' <summary>
''' The patient-flow jobs run as a user runs them: patients registered at reception
''' today, each screen opened, filled, saved and printed, the database and the preview read back.
''' </summary>
Public Class PatientFlowTests

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Registers a visit at reception (frmPatientEntry) under the MRD number typed in, and answers
    ''' No to the print. The mobile number ends in the MRD's digits.
    ''' </summary>
    Private Shared Sub Register(ByVal mrd As String, ByVal name As String, Optional ByVal doctor As String = "Dr. Sample Doctor A",
                                Optional ByVal insurance As String = "No")
        ' A new form is used for every visit, and the MRD number is typed in rather than proposed,
        ' so each test controls the numbers it later searches for.
        Dim f As New frmPatientEntry
        f.Show() : Pump()
        f.txtMRDNo.Text = mrd
        f.txtPatientName.Text = name
        f.cmbSex.Text = "Female"
        f.txtAge.Text = "52"
        ' The mobile number is built from the MRD's digits. For example, MRD-1402 gives 983001402,
        ' which the insurance test searches by, and MRD-801 gives 98300801.
        f.txtContactNo.Text = "98300" & mrd.Substring(4)
        f.cmbInsurance.Text = insurance
        f.cmbDoctorName.Text = doctor
        f.cmbPackageName.Text = "DOCTORS CHECK UP"
        f.cmbPackagePrice.Text = "200"
        f.cmbPaymentMode.Text = "CASH"
        Answers.Enqueue("No")
        f.btn_Add.PerformClick() : Pump()
        f.Close()
        ' The read-back confirms that the visit was saved and starts at Step I.
        Assert.That(Query("Select current_status from t_patient where mrd_no = '" & mrd & "'").Rows(0)(0), [Is].EqualTo("Step I - Reception"))
    End Sub

    ''' <summary>Whether a row of the list shows the text.</summary>
    Private Shared Function Shows(ByVal lv As ListView, ByVal text As String) As Boolean
        ' This is an exact match on any column of any row, not a substring match. An empty list
        ' gives False.
        Return lv.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = text))
    End Function

    ''' <summary>Picks the saved exam on the second page, then goes back to the toolbar's page.</summary>
    Private Shared Sub Exams(ByVal f As frmOptomiest_03)
        ' The saved exams are listed on the second page. Switching back afterwards puts the
        ' toolbar page in front again for the buttons the tests press next.
        f.TabControl1.SelectedTab = f.TabPage2 : Pump()
        ' The MRD-801 number is fixed here, so this method only fits the optometrist test that
        ' registers that patient.
        PickRow(f.lv_t_optom_1, 5, "MRD-801")
        f.TabControl1.SelectedTab = f.TabPage1 : Pump()
    End Sub

    ''' <summary>Step II: the optometrist saves an exam for the patient, without printing.</summary>
    Private Shared Sub SeenByOptometrist(ByVal mrd As String)
        Dim f As New frmOptomiest_03
        f.Show() : Pump()
        PickRow(f.lvPatientList, 6, mrd)
        f.cmbOptomiestName.Text = "Dr. Sample Optometrist"
        ' Button1 moves to the second page once a name is chosen, and Save is pressed there. The
        ' No answer is queued in between, before Save asks about printing.
        f.Button1.PerformClick() : Pump()
        Answers.Enqueue("No")
        f.btnSave.PerformClick() : Pump()
        f.Close()
    End Sub

    ''' <summary>Step III: the doctor of the registration saves an exam, without printing.</summary>
    Private Shared Sub SeenByDoctor(ByVal mrd As String)
        Dim f As New frmDoctorOT_01
        f.Show() : Pump()
        ' No doctor is chosen, so the exam is saved under the doctor that the pick fills in from
        ' the registration.
        PickRow(Ctl(f, "lvPatientList"), 6, mrd)
        f.txtInTime.Text = "10:30 AM"
        Answers.Enqueue("No")
        Ctl(f, "btn_Add").PerformClick() : Pump()
        f.Close()
    End Sub

    <Test> Public Sub OptometristExam()
        Register("MRD-801", "Asha Roy")
        Dim f As New frmOptomiest_03
        f.Show() : Pump()
        PickRow(f.lvPatientList, 6, "MRD-801")
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Asha Roy"))

        ' No optometrist: refused, with the message and the error icon.
        f.Button1.PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Plz. Select Optometrist Name"))
        Assert.That(f.err1.GetError(f.cmbOptomiestName), [Is].EqualTo("This field is required."))
        Assert.That(f.TabControl1.SelectedTab, [Is].SameAs(f.TabPage1))

        f.cmbOptomiestName.Text = "Dr. Sample Optometrist"
        f.chk_Pain.Checked = True
        f.chk_Headache.Checked = True
        ' The two ticked complaints and the typed text are saved joined in that order, giving
        ' "Pain, Headache, Dry eye".
        f.txtOther_Complain.Text = "Dry eye"
        f.Button1.PerformClick() : Pump()
        ' With a name chosen, Button1 now moves to the second page.
        Assert.That(f.TabControl1.SelectedTab, [Is].SameAs(f.TabPage2))
        f.txtReDsph.Text = "-1.25"
        f.txtRemarks.Text = "first look"
        Answers.Enqueue("Yes")
        ' Answering Yes prints the exam and disposes of the form. The preview must show the MRD
        ' number, the remark and the typed sphere value.
        f.btnSave.PerformClick() : Pump()
        Dim exam = Query("Select * from t_optom_1")
        Assert.That(exam.Rows.Count, [Is].EqualTo(1))
        Assert.That(exam.Rows(0)("optomiest_name"), [Is].EqualTo("Dr. Sample Optometrist"))
        Assert.That(exam.Rows(0)("type_of_complain"), [Is].EqualTo("Pain, Headache, Dry eye"))
        Assert.That(Query("Select current_status from t_patient where mrd_no = 'MRD-801'").Rows(0)(0), [Is].EqualTo("Step II - Optometrist"))
        Assert.That(f.IsDisposed)
        Assert.That(Preview(), Does.Contain("MRD-801").And.Contain("first look").And.Contain("-1.25"))

        ' Reopened: the patient has left the reception list; the exam is listed. Cancel leaves it.
        f = New frmOptomiest_03
        f.Show() : Pump()
        ' Once the exam is saved, the patient no longer has reception status and drops out of the
        ' waiting list.
        Assert.That(Shows(f.lvPatientList, "MRD-801"), [Is].False)
        Exams(f)
        Assert.That(Ctl(f, "lbl_Mode").Text, [Is].EqualTo("Edit / Delete"))
        ' Cancel must return the form to Add mode with Add and Save enabled and the MRD box
        ' cleared.
        Ctl(f, "btn_Cancel").PerformClick() : Pump()
        Assert.That(Ctl(f, "lbl_Mode").Text = "Add" AndAlso Ctl(f, "btn_Add").Enabled AndAlso f.btnSave.Enabled)
        Assert.That(f.txtMrdNo.Text, [Is].Empty)

        ' Edit and print while the preview is still open: it shows the edited exam.
        Exams(f)
        f.txtRemarks.Text = "second look"
        Answers.Enqueue("Yes")
        ' No complaint box is ticked on this form before Edit, yet the stored complaints stay the
        ' same. Picking the exam therefore reloads them, and Edit writes them back.
        Ctl(f, "btn_Edit").PerformClick() : Pump()
        Assert.That(Query("Select remarks from t_optom_1").Rows(0)(0), [Is].EqualTo("second look"))
        Assert.That(Query("Select type_of_complain from t_optom_1").Rows(0)(0), [Is].EqualTo("Pain, Headache, Dry eye"))
        ' The print after Edit reads the updated row, so the open preview shows the second remark
        ' and not the first.
        Assert.That(Preview(), Does.Contain("second look").And.Not.Contain("first look"))

        ' Delete, Refresh and Close.
        f = New frmOptomiest_03
        f.Show() : Pump()
        Exams(f)
        ' Delete removes the picked exam, so t_optom_1 is left with no rows.
        Ctl(f, "btn_Delete").PerformClick() : Pump()
        Assert.That(Query("Select * from t_optom_1").Rows.Count, [Is].EqualTo(0))
        f.txtRemarks.Text = "not saved"
        ' Refresh clears the unsaved text that was typed after the Delete.
        Ctl(f, "btn_Refresh").PerformClick() : Pump()
        Assert.That(f.txtRemarks.Text, [Is].Empty)
        ' The close button disposes the form.
        Ctl(f, "btn_close").PerformClick() : Pump()
        Assert.That(f.IsDisposed)
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub DoctorChamber()
        ' This visit is registered under the second sample doctor, so the doctor screen's fill-in
        ' can be told apart from the default.
        Register("MRD-901", "Bikash Sen", "Dr. Sample Doctor B")
        ' The optometrist step comes first, because the doctor screen lists only patients who have
        ' been through it.
        SeenByOptometrist("MRD-901")
        Dim f As New frmDoctorOT_01
        f.Show() : Pump()
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-901")
        Assert.That(f.cmbDoctorName.Text, [Is].EqualTo("Dr. Sample Doctor B"))
        f.txtInTime.Text = "10:30 AM"
        f.txtFounds.Text = "Clear media"
        f.txtAdvice.Text = "Review after one week"
        f.btnAddToList.PerformClick()
        f.txtAdvice.Text = "TAB. PARACETAMOL 500 MG"
        f.btnAddToList.PerformClick()
        f.txtInvestigation.Text = "OCT"
        ' Two advice entries and one investigation are added through their list buttons before the
        ' save.
        f.btnAddInvestigation.PerformClick()
        f.cmbOTRequire.Text = "Yes"
        Answers.Enqueue("Yes")
        Ctl(f, "btn_Add").PerformClick() : Pump()
        Dim exam = Query("Select * from t_dchamber").Rows(0)
        ' The doctor id is filled from the registered doctor's name.
        Assert.That(exam("doctor_id"), [Is].EqualTo("DOC002"))
        Assert.That(exam("doctor_name"), [Is].EqualTo("Dr. Sample Doctor B"))
        Assert.That(exam("advice"), Does.Contain("Review after one week"))
        Assert.That(Query("Select current_status from t_patient where mrd_no = 'MRD-901'").Rows(0)(0), [Is].EqualTo("Step III - Doctor"))
        Assert.That(Preview(), Does.Contain("MRD-901").And.Contain("Dr. Sample Doctor B").And.Contain("Clear media"))

        ' The saved exam, picked and edited, keeps its investigation and both advice entries.
        f = New frmDoctorOT_01
        f.Show() : Pump()
        ' A new form picks the saved exam from its list of exams. Edit is then pressed without any
        ' change to the form.
        PickRow(Ctl(f, "lv_t_dchamber"), 5, "MRD-901")
        Ctl(f, "btn_Edit").PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Record updated successfully."))
        Dim edited = Query("Select * from t_dchamber").Rows(0)
        ' Edit must write back the same investigation and advice, so picking the exam reloads both
        ' lists and they are not saved blank.
        Assert.That({edited("investigation"), edited("advice")}, [Is].EqualTo({exam("investigation"), exam("advice")}))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub Optical()
        ' Optical lists only patients who have passed the registration, optometrist and doctor
        ' steps, so all three are run first.
        Register("MRD-1101", "Chandra Das")
        SeenByOptometrist("MRD-1101")
        SeenByDoctor("MRD-1101")
        Dim f As New frmOptical_01
        f.Show() : Pump()
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-1101")
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Chandra Das"))
        f.txtRE_DSPH.Text = "-1.00" : f.txtRE_DCYL.Text = "-0.50" : f.txtRE_AXIS.Text = "90"
        f.txtLE_DSPH.Text = "-1.25" : f.txtLE_DCYL.Text = "-0.25" : f.txtLE_AXIS.Text = "80"
        f.txtLensType.Text = "Bifocal"
        Ctl(f, "btn_Add").PerformClick() : Pump()
        ' Filling in the lens values does not make up for the empty order number, which is
        ' required.
        Assert.That(f.err1.GetError(f.txtOrderNo), [Is].EqualTo("This field is required."))
        f.txtOrderNo.Text = "ORD-77"
        Answers.Enqueue("Yes")
        Ctl(f, "btn_Add").PerformClick() : Pump()
        Dim order = Query("Select * from t_optical").Rows(0)
        Assert.That(order("order_no"), [Is].EqualTo("ORD-77"))
        ' le_axis comes back as the string "80", not as a number.
        Assert.That(order("le_axis"), [Is].EqualTo("80"))
        Assert.That(Query("Select current_status from t_patient where mrd_no = 'MRD-1101'").Rows(0)(0), [Is].EqualTo("Step V - Optical"))
        Assert.That(Preview(), Does.Contain("MRD-1101").And.Contain("ORD-77").And.Contain("Bifocal"))

        ' A patient registered the day before, found by the MRD search, moves on to optical too.
        Insert("t_patient", "mrd_no", "MRD-1102", "patient_name", "Dev Kar", "enquiry_date", Today.AddDays(-1), "current_status", "Step IV - OT Counselling")
        f = New frmOptical_01
        f.Show() : Pump()
        f.txtSearchMRD.Text = "MRD-1102" : Pump()
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-1102")
        f.txtOrderNo.Text = "ORD-78"
        f.txtRE_DSPH.Text = "-1.00" : f.txtRE_DCYL.Text = "-0.50" : f.txtRE_AXIS.Text = "90"
        f.txtLE_DSPH.Text = "-1.25" : f.txtLE_DCYL.Text = "-0.25" : f.txtLE_AXIS.Text = "80"
        Answers.Enqueue("No")
        Ctl(f, "btn_Add").PerformClick() : Pump()
        ' Saving the optical order moves this patient on to Step V as well.
        Assert.That(Value("Select current_status from t_patient where mrd_no = 'MRD-1102'"), [Is].EqualTo("Step V - Optical"))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub OTAndDischarge()
        Register("MRD-1201", "Jaya Roy")
        SeenByOptometrist("MRD-1201")
        SeenByDoctor("MRD-1201")
        Dim c As New frmOTConsulling_01
        c.Show() : Pump()
        PickRow(c.lvPatientList, 6, "MRD-1201")
        c.cmbCounsellorName.Text = "Sample Counsellor"
        c.cmbPackageName.Text = "CATARACT SURGERY WITH INDIAN IOL"
        c.cmbPackagePrice.Text = "3500"
        Answers.Enqueue("No")
        ' Counselling is saved with No, so the OT screen has a counselled patient to list.
        c.btn_Add.PerformClick() : Pump()
        c.Close()

        ' Home opens the OT screen as its default instance, which Find Advice adds to.
        Dim f As frmDoctorOT_02 = Eye_Hospital.My.MyProject.Forms.frmDoctorOT_02
        f.Show() : Pump()
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-1201")
        ' The OT screen fills the registration's name and doctor and the counselling's package and
        ' price from the picked patient.
        Assert.That({f.txtMRDNo.Text, f.txtPatientName.Text, f.cmbDoctorName.Text, f.cmbPackageName.Text, f.cmbPackagePrice.Text},
                    [Is].EqualTo({"MRD-1201", "Jaya Roy", "Dr. Sample Doctor A", "CATARACT SURGERY WITH INDIAN IOL", "3500"}))
        f.txtInTime.Text = "9:00 AM"
        f.cmbStatus.Text = "DOING WELL"
        f.cmbOperatedEye.Text = "Right Eye"
        f.btnFindAdvice.PerformClick() : Pump()
        ' Exactly one advice picker may be open, and Single fails if there are none or more than
        ' one.
        Dim finder As frmFindAdvice = Application.OpenForms.OfType(Of frmFindAdvice)().Single()
        PickRow(finder.lvAdviceList, 1, "DIABETIC DIET")
        finder.btnSelect.PerformClick() : Pump()
        f.txtAdvice.Text = "TAB. PARACETAMOL 500 MG"
        ' A second advice entry is typed and added after the picked one, so the saved advice holds
        ' both.
        f.btnAddToList.PerformClick()
        Answers.Enqueue("Yes")
        Ctl(f, "btn_Add").PerformClick() : Pump()

        Dim ot = Query("Select * from t_ot").Rows(0)
        Assert.That({ot("mrd_no"), ot("patient_name"), ot("doctor_name"), ot("package_name"), ot("package_price"), ot("status")},
                    [Is].EqualTo({"MRD-1201", "Jaya Roy", "Dr. Sample Doctor A", "CATARACT SURGERY WITH INDIAN IOL", 3500, "DOING WELL"}))
        Assert.That(ot("advice"), Does.Contain("DIABETIC DIET"))
        Assert.That(Query("Select current_status from t_patient where mrd_no = 'MRD-1201'").Rows(0)(0), [Is].EqualTo("Step VII - OT Discharge"))
        Assert.That(Preview(), Does.Contain("t_ot: 1 row(s)").And.Contain("MRD-1201").And.Contain("DIABETIC DIET"))

        ' Discharged, the patient has left the OT screen's list.
        f = Eye_Hospital.My.MyProject.Forms.frmDoctorOT_02
        f.Show() : Pump()
        ' The default instance is shown again, and its waiting list must no longer show the
        ' patient.
        Assert.That(Shows(Ctl(f, "lvPatientList"), "MRD-1201"), [Is].False)

        ' The saved discharge, picked and edited, keeps both advice entries.
        PickRow(Ctl(f, "lvOT"), 4, "MRD-1201")
        Ctl(f, "btn_Edit").PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Record updated successfully."))
        ' An Edit without changes keeps the stored advice exactly as the Add saved it.
        Assert.That(Value("Select advice from t_ot"), [Is].EqualTo(ot("advice")))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub FollowUp()
        ' Follow-up lists patients straight after registration, so no other step is needed.
        Register("MRD-1301", "Dipa Ghosh")
        Dim f As New frmPatientFollowup
        f.Show() : Pump()
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-1301")
        Ctl(f, "cmbFollowupBy").Text = "Sample Receptionist"
        Ctl(f, "cmbStatus").Text = "Open"
        Ctl(f, "btn_Add").PerformClick() : Pump()
        ' Call details are required, and the chosen caller and status do not make up for them.
        Assert.That(f.err1.GetError(f.txtCallDetails), [Is].EqualTo("This field is required."))
        f.txtCallDetails.Text = "Asked to come for review"
        ' The date box is checked and set seven days ahead, so the call stores a next follow-up
        ' date.
        f.dtpNextFollowupDate.Checked = True
        f.dtpNextFollowupDate.Value = Today.AddDays(7)
        Ctl(f, "btn_Add").PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Record Save"))
        Dim calls = Query("Select * from t_patient_followup")
        Assert.That(calls.Rows.Count, [Is].EqualTo(1))
        Assert.That(calls.Rows(0)("mrd_no"), [Is].EqualTo("MRD-1301"))
        Assert.That(calls.Rows(0)("followup_by"), [Is].EqualTo("Sample Receptionist"))
        ' Only the date part is compared, so any time stored with it does not matter.
        Assert.That(CDate(calls.Rows(0)("next_followup_date")).Date, [Is].EqualTo(Today.AddDays(7)))

        ' The day's calls list it; a row click loads it, Edit changes it and keeps its next date.
        f.dtpNextFollowupDate.Value = Today.AddDays(30)
        PickRow(Ctl(f, "lv_t_patient_followup"), 1, "MRD-1301")
        f.txtCallDetails.Text = "Came for review"
        Ctl(f, "cmbStatus").Text = "Close"
        Ctl(f, "btn_Edit").PerformClick() : Pump()
        calls = Query("Select * from t_patient_followup")
        Assert.That(calls.Rows(0)("call_details"), [Is].EqualTo("Came for review"))
        Assert.That(calls.Rows(0)("status"), [Is].EqualTo("Close"))
        Assert.That(CDate(calls.Rows(0)("next_followup_date")).Date, [Is].EqualTo(Today.AddDays(7)))

        ' A call saved with the next date's box unchecked stores no next date.
        PickRow(Ctl(f, "lvPatientList"), 6, "MRD-1301")
        Ctl(f, "cmbFollowupBy").Text = "Sample Receptionist"
        Ctl(f, "cmbStatus").Text = "Close"
        f.txtCallDetails.Text = "No review needed"
        f.dtpNextFollowupDate.Checked = False
        Ctl(f, "btn_Add").PerformClick() : Pump()
        ' With the box unchecked, the column is stored as a database null rather than a date.
        Assert.That(Value("Select next_followup_date from t_patient_followup where call_details = 'No review needed'"), [Is].EqualTo(DBNull.Value))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub PatientInsurance()
        ' These master rows are inserted first so the insurance form's type and policy combos can
        ' offer them.
        Insert("m_ins_type", "insurance_type", "MEDICLAIM")
        Insert("m_ins_policy_type", "policy_type", "FAMILY FLOATER")
        ' One patient is registered with insurance and one without, so each filter below can be
        ' shown to keep one and drop the other.
        Register("MRD-1401", "Esha Paul", insurance:="Yes")
        Register("MRD-1402", "Farid Ali")
        Dim f As New frmPatientInsurance
        f.Show() : Pump()
        Dim patients As ListView = Ctl(f, "lv_patients")
        ' Each filter is set in turn, and after each the list must show exactly the one patient it
        ' matches.
        f.txt_S_MRDNo.Text = "MRD-1401" : Pump()
        Assert.That(Shows(patients, "MRD-1401") AndAlso Not Shows(patients, "MRD-1402"))
        ' This mobile number comes from the registration's rule: 98300 followed by the digits of
        ' MRD-1402.
        f.txt_S_MobileNo.Text = "983001402" : Pump()
        Assert.That(Shows(patients, "MRD-1402") AndAlso Not Shows(patients, "MRD-1401"))
        f.cmb_S_have_insurance.Text = "Yes" : Pump()
        Assert.That(Shows(patients, "MRD-1401") AndAlso Not Shows(patients, "MRD-1402"))
        PickRow(patients, 6, "MRD-1401")
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Esha Paul"))

        Ctl(f, "cmbInsuranceType").Text = "MEDICLAIM"
        Ctl(f, "cmbInsuranceCompany").Text = "RAKSHA TPA PVT LTD"
        Ctl(f, "cmbPolicyType").Text = "FAMILY FLOATER"
        f.txtPolicyNo.Text = "POL-55"
        f.txtInsuranceValidity.Text = "31 Mar 2027"
        f.txtPolicyHolderName.Text = "Esha Paul"
        f.txtPolicyAmount.Text = "300000"
        f.txtSumInsured.Text = "300000"
        f.txtClaimAmount.Text = "25000"
        Ctl(f, "btn_Add").PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Record Save"))
        Dim policy = Query("Select * from t_patient_insurance").Rows(0)
        Assert.That(policy("mrd_no"), [Is].EqualTo("MRD-1401"))
        Assert.That(policy("insurance_type"), [Is].EqualTo("MEDICLAIM"))
        Assert.That(policy("policy_type"), [Is].EqualTo("FAMILY FLOATER"))
        ' claim_amount comes back as the number 25000.
        Assert.That(policy("claim_amount"), [Is].EqualTo(25000))
        ' After the save, the new policy appears in the saved-policies list under its policy
        ' number.
        Assert.That(Shows(Ctl(f, "lv_t_patient_insurance"), "POL-55"))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub PrintReports()
        ' Stock gives the bill an item to sell, and the three steps give the optometrist and
        ' doctor reports a row each.
        Stock()
        Register("MRD-1501", "Ira Sen")
        SeenByOptometrist("MRD-1501")
        SeenByDoctor("MRD-1501")
        ' One drug is billed with 20 paid. The invoice number returned is chosen below for the
        ' billing report.
        Dim invoice As String = Bill("MRD-1501", "Drugs", "D01", 20)

        Dim f As New frmSeeReport
        f.Show() : Pump()
        PickRow(f.lv_t_patient, 6, "MRD-1501")
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Ira Sen"))
        ' The report viewer's first child control is read for the rendered text.
        Dim viewer As Control = f.ReportViewer1.Controls(0)
        ' Right after the pick, Print Report shows the registration slip.
        f.btnPrint.PerformClick() : Pump()
        ' Nothing was discounted or paid at registration, so the slip's due equals the 200 rate.
        Assert.That(viewer.Text, Does.Contain("particular: DOCTORS CHECK UP").And.Contain("Rate: 200").And.Contain("Due: 200").And.Contain("payment_mode: CASH"))
        f.cmbReport.Text = "Optomiest Report"
        f.btnSeeReport.PerformClick() : Pump()
        Assert.That(viewer.Text, Does.Contain("t_optom_1: 1 row(s)").And.Contain("Dr. Sample Optometrist"))
        f.cmbReport.Text = "Doctor Chember"
        f.btnSeeReport.PerformClick() : Pump()
        Assert.That(viewer.Text, Does.Contain("t_dchamber: 1 row(s)").And.Contain("Dr. Sample Doctor A"))
        ' The billing report needs an invoice, so one is chosen before this report is asked for.
        f.cmbInvoiceNo.Text = invoice
        f.cmbReport.Text = "Billing"
        f.btnSeeReport.PerformClick() : Pump()
        Assert.That(viewer.Text, Does.Contain("txtInvoiceNo: " & invoice).And.Contain("TIMOLET EYE DROPS").And.Contain("txtPatientName: Ira Sen"))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub SeeOnlineReportHandsTheDashboardToTheBrowser()
        Register("MRD-1601", "Tara Das")
        Dim f As New frmSeeReport
        f.Show() : Pump()
        PickRow(f.lv_t_patient, 6, "MRD-1601")
        ' Clicking the export button must hand exactly one address to the browser.
        Assert.That(HandedToBrowser(AddressOf f.btnExport2Excel.PerformClick), [Is].EqualTo({"http://dashboard.example"}))
    End Sub

    ''' <summary>One item of each kind in stock, with one price, as the stock and price screens write them.</summary>
    Private Shared Sub Stock()
        ' The drug row starts with 100 pieces in retail stock, so selling 2 must leave 98. The
        ' price row uses the same code and batch so that a rate can be found.
        Insert("t_drugs", "drug_code", "D01", "drug_name", "TIMOLET EYE DROPS", "batch_no", "B7", "manufacturer", "SUN", "uom", "BOX", "retail_quantity_per_unit", 10,
               "unit_stock_balance", 10, "retail_stock_balance", 100, "alert_value", 5, "mfg_date", "01 Jan 2026", "exp_date", "01 Jan 2028", "exp_month", 1, "exp_year", 2028, "price_updated", 1)
        Insert("t_drugs_price", "drug_code", "D01", "drug_name", "TIMOLET EYE DROPS", "batch_no", "B7", "manufacturer", "SUN", "uom", "BOX", "uom_qty", 10, "price_cat", 1,
               "cost_per_unit", 400, "mrp_per_unit", 500, "profit_per_unit", 100, "cost_per_pcs", 40, "mrp_per_pcs", 50, "profit_per_pcs", 10)
        ' The lens starts with 10 retail pieces, so selling 1 leaves 9.
        Insert("t_lens_dioptor_stock", "lens_code", "L01", "lens_name", "CR39 SINGLE VISION", "dioptor", "-1.25", "uom", "PAIR", "retail_quantity_per_unit", 2,
               "unit_stock_balance", 5, "retail_stock_balance", 10, "alert_value", 1, "price_updated", 1)
        Insert("t_lens_price", "lens_code", "L01", "lens_name", "CR39 SINGLE VISION", "diopter", "-1.25", "uom", "PAIR", "uom_qty", 2, "price_cat", 1,
               "cost_per_unit", 600, "mrp_per_unit", 800, "profit_per_unit", 200, "cost_per_pcs", 300, "mrp_per_pcs", 400, "profit_per_pcs", 100)
        ' The frame is counted in pieces, and 3 available pieces become 2 after one sale.
        Insert("t_framestocks", "frame_code", "F01", "frame_name", "TITAN HALF RIM", "type", "HALF RIM", "shape", "OVAL", "material", "METAL", "style", "MEN",
               "available_quantity", 3, "alert_value", 1, "price_updated", 1)
        Insert("t_frame_price", "frame_code", "F01", "frame_name", "TITAN HALF RIM", "price_cat", 1, "cost_per_pcs", 700, "mrp_per_pcs", 900, "profit_per_pcs", 200)
        ' The miscellaneous item starts with 48 retail pieces, so selling 3 leaves 45.
        Insert("t_miscellaneous_stock", "item_category", "ACCESSORIES", "serial", 1, "item_code", "M01", "item_name", "LENS CLEANER", "uom", "BOX",
               "quantity_per_unit", 12, "unit_stock_bal", 4, "retail_stock_bal", 48, "alert_value", 1, "price_updated", 1)
        Insert("t_miscellaneous_price", "item_category", "ACCESSORIES", "item_code", "M01", "item_name", "LENS CLEANER", "uom", "BOX", "uom_quantity", 12, "price_cat", 1,
               "cost_per_unit", 600, "mrp_per_unit", 720, "profit_per_unit", 120, "cost_per_pcs", 50, "mrp_per_pcs", 60, "profit_per_pcs", 10)
    End Sub

    ''' <summary>Finds a stock item by its code, picks it and adds the quantity to the bill.</summary>
    Private Shared Sub Sell(ByVal f As frmSale, ByVal kind As String, ByVal code As String, ByVal quantity As Integer)
        ' The item type is chosen before searching, since the list shows one kind at a time.
        f.cmbS_ItemType.Text = kind : Pump()
        f.txtSearchText.Text = code : Pump()
        ' The miscellaneous list shows the code in a different column from the other kinds.
        PickRow(f.lvItemList, If(kind = "Miscellaneous", 3, 1), code)
        ' The rate must be filled in by the pick, which shows that a price row was found for the
        ' item.
        Assert.That(f.txtRate.Text, [Is].Not.Empty, kind & " rate")
        f.txtQuantity.Text = CStr(quantity)
        f.btnAddToList.PerformClick() : Pump()
    End Sub

    ''' <summary>
    ''' Bills one piece of a stock item to the patient, paid in part, and answers No to the print:
    ''' the form is cleared for the next bill. Returns the invoice number.
    ''' </summary>
    Private Shared Function Bill(ByVal mrd As String, ByVal kind As String, ByVal code As String, ByVal paid As Integer) As String
        Dim f As New frmSale
        f.Show() : Pump()
        PickRow(f.lvPatientList, 6, mrd)
        ' The invoice number is read before saving, as it is the number the saved bill must carry.
        Dim invoice As String = f.txtInvoiceNo.Text
        Sell(f, kind, code, 1)
        f.cmbPaymentMode.Text = "CASH"
        f.txtAdvance.Text = CStr(paid)
        Answers.Enqueue("No")
        f.btnSave.PerformClick() : Pump()
        ' Answering No keeps the form open. It must then be cleared of items, patient and item
        ' type, ready for the next bill.
        Assert.That(f.lvPurchased.Items.Count = 0 AndAlso f.txtMrdNo.Text = "" AndAlso f.cmbS_ItemType.Text = "")
        f.Close()
        Return invoice
    End Function

    <Test> Public Sub BillDrugLensFrameAndItem()
        Stock()
        Register("MRD-1601", "Gita Bose")
        Dim f As New frmSale
        f.Show() : Pump()
        PickRow(f.lvPatientList, 6, "MRD-1601")
        Assert.That(f.txtBillTo.Text, [Is].EqualTo("Gita Bose"))
        Dim invoice As String = f.txtInvoiceNo.Text
        ' The four kinds are sold in quantities 2, 1, 1 and 3, and the stock and item checks below
        ' follow from these numbers.
        Sell(f, "Drugs", "D01", 2)
        Sell(f, "Lens", "L01", 1)
        Sell(f, "Frame", "F01", 1)
        Sell(f, "Miscellaneous", "M01", 3)
        Assert.That(f.lvPurchased.Items.Count, [Is].EqualTo(4))
        f.cmbPaymentMode.Text = "CASH"
        f.txtDiscount.Text = "10"
        f.txtAdvance.Text = "500"
        Answers.Enqueue("Yes")
        f.btnSave.PerformClick() : Pump()

        ' Ordering by slno must give the items in the order they were added.
        Dim items = Query("Select * from t_billing_items order by slno")
        Assert.That(items.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("item_code"))), [Is].EqualTo({"D01", "L01", "F01", "M01"}))
        Assert.That(items.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("quantity"))), [Is].EqualTo({2, 1, 1, 3}))
        ' The total is summed from the stored item amounts rather than fixed, so the test does not
        ' depend on how each amount was priced.
        Dim total As Integer = items.Rows.Cast(Of DataRow)().Sum(Function(r) CInt(r("amount")))
        Dim bill = Query("Select * from t_billing").Rows(0)
        Assert.That(bill("invoice_no"), [Is].EqualTo(invoice))
        Assert.That(CInt(bill("total")), [Is].EqualTo(total))
        ' The bill stores the balance as the due with its sign reversed. For example, a total of
        ' 1000 gives -(1000 - 10 - 500) = -490.
        Assert.That(CInt(bill("balance")), [Is].EqualTo(-(total - 10 - 500)))
        Assert.That(Query("Select retail_stock_balance from t_drugs").Rows(0)(0), [Is].EqualTo(98))
        Assert.That(Query("Select retail_stock_balance from t_lens_dioptor_stock").Rows(0)(0), [Is].EqualTo(9))
        Assert.That(Query("Select available_quantity from t_framestocks").Rows(0)(0), [Is].EqualTo(2))
        Assert.That(Query("Select retail_stock_bal from t_miscellaneous_stock").Rows(0)(0), [Is].EqualTo(45))
        ' t_balance keeps the same due as a positive number: the total less the discount of 10 and
        ' the advance of 500.
        Dim due As Integer = Value("Select due from t_balance")
        Assert.That(due, [Is].EqualTo(total - 10 - 500))
        Assert.That(Preview(), Does.Contain(invoice).And.Contain("TIMOLET EYE DROPS").And.Contain("TITAN HALF RIM").And.Contain("LENS CLEANER").And.Contain("txttotalAmount: " & total).And.Contain("txtRemBal: " & due))

        ' Reprinted from Print Reports, the bill shows the same due.
        Dim reprint As New frmSeeReport
        reprint.Show() : Pump()
        PickRow(reprint.lv_t_patient, 6, "MRD-1601")
        reprint.cmbInvoiceNo.Text = invoice
        reprint.cmbReport.Text = "Billing"
        reprint.btnSeeReport.PerformClick() : Pump()
        Assert.That(reprint.ReportViewer1.Controls(0).Text, Does.Contain("txtRemBal: " & due))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub DueCollectionAndReceipt()
        Stock()
        Register("MRD-1701", "Hari Nath")
        ' The frame is billed with 200 paid, so the due to collect is the total less 200.
        Dim invoice As String = Bill("MRD-1701", "Frame", "F01", 200)
        Dim total As Integer = Query("Select total from t_billing").Rows(0)(0)

        ' The due is collected three days later.
        Dim f As New frmBalanceSheet
        f.Show() : Pump()
        ' The payment date is set three days after the bill's date before the invoice is typed.
        Ctl(f, "dtpPaymentDate").Value = Today.AddDays(3)
        ' Typing the invoice number fills in the patient and the due. For example, a total of 900
        ' would show 700.
        f.txtInvoiceNo.Text = invoice : Pump()
        Assert.That(f.txtMrdNo.Text, [Is].EqualTo("MRD-1701"))
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Hari Nath"))
        Assert.That(f.txtDue.Text, [Is].EqualTo(CStr(total - 200)))
        Assert.That(f.cmbMode.Text, [Is].EqualTo("Receive"))
        f.cmbPaymentMode.Text = "CARD"
        f.txtCreditAmount.Text = CStr(total - 200)
        ' Crediting the whole due leaves a balance of 0.
        Assert.That(f.txtBalance.Text, [Is].EqualTo("0"))
        Answers.Enqueue("Yes")
        Ctl(f, "btn_Add").PerformClick() : Pump()

        ' Ordering by id descending takes the newest row for the invoice, which is the receipt
        ' just saved rather than the row the sale wrote.
        Dim paid = Query("Select * from t_balance where invoice_no = '" & invoice & "' order by id desc").Rows(0)
        Assert.That(paid("credit_amount"), [Is].EqualTo(total - 200))
        Assert.That(paid("payment_mode"), [Is].EqualTo("CARD"))
        Assert.That(paid("due"), [Is].EqualTo(0))
        Assert.That(CInt(paid("balance")), [Is].EqualTo(0))
        Assert.That(Preview(), Does.Contain("txtInvoiceNo: " & invoice).And.Contain("TITAN HALF RIM").And.Contain("txttotalAmount: " & total).And.Contain("txtPayment: " & total - 200).And.Contain("txtRemBal: 0"))

        ' The receipt, picked and edited unchanged, keeps the debit Add stored.
        f = New frmBalanceSheet
        f.Show() : Pump()
        f.txtInvoiceNo.Text = invoice : Pump()
        ' The receipt is picked by its id, so the right row is edited even though the invoice has
        ' more than one row.
        PickRow(Ctl(f, "lv_t_balance"), 0, CStr(paid("id")))
        Ctl(f, "btn_Edit").PerformClick() : Pump()
        Assert.That(Messages, Has.Member("Record updated successfully."))
        ' An Edit without changes must keep the debit that Add stored, which equals the due that
        ' was collected.
        Assert.That(Value("Select debit_amount from t_balance where id = " & CStr(paid("id"))), [Is].EqualTo(paid("debit_amount")).And.EqualTo(total - 200))
        Assert.That(Errors, [Is].Empty)
    End Sub

End Class
