Imports System.Data.SqlServerCe

''' <summary>
''' Reception > Patient Entry (frmPatientEntry), Step IV - OT Counselling (frmOTConsulling_01) and
''' the OT screen's Find Advice (frmFindAdvice).
''' </summary>
Public Class PatientEntryTests

    ''' <summary>
    ''' Every test starts from the scratch database, and the serial and status assertions below
    ''' assume t_patient holds no rows at that point.
    ''' </summary>
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>Fills the reception form with one patient, under the MRD number the form proposes.</summary>
    Private Sub Fill(ByVal f As frmPatientEntry, ByVal name As String, ByVal contact As String)
        ' The MRD box is left as the form proposed it, and every field Add requires is set,
        ' including the doctor, the package, the price and the payment mode.
        f.txtPatientName.Text = name
        f.cmbSex.Text = "Female"
        f.txtAge.Text = "54"
        f.txtContactNo.Text = contact
        f.cmbDoctorName.Text = "Dr. Sample Doctor A"
        f.cmbPackageName.Text = "DOCTORS CHECK UP"
        f.cmbPackagePrice.Text = "200"
        f.cmbPaymentMode.Text = "CASH"
    End Sub

    ''' <summary>Registers one patient through the reception form and answers No to the print.</summary>
    Private Function Register(ByVal name As String, ByVal contact As String) As String
        ' A fresh form is used for each registration, so the MRD it proposes reflects the patients
        ' already saved.
        Dim f As New frmPatientEntry()
        f.Show()
        Pump()
        Fill(f, name, contact)
        ' The MRD is read before Add, since the returned number is what later screens are checked
        ' against.
        Dim mrd As String = f.txtMRDNo.Text
        ' The answer is queued before the click because the print question is asked during the
        ' click.
        Answers.Enqueue("No")
        f.btn_Add.PerformClick()
        ' The form is closed so that any screen a test opens next starts with its own instance.
        f.Close()
        Return mrd
    End Function

    Private Sub SeenByTheDoctor()
        Dim conn As New SqlCeConnection(MCP.cn())
        conn.Open()
        ' There is no where clause, so every t_patient row gets this status. Tests that call this
        ' method register a single patient first.
        Dim cmd As New SqlCeCommand("Update t_patient set current_status = 'Step III - Doctor'", conn)
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub

    <Test> Public Sub RegisterTwoPatientsPrintTheSlipEditAndDeleteOne()
        Dim f As New frmPatientEntry()
        f.Show()
        Pump()
        ' The first save is answered No, which keeps the same form open for the second patient.
        Fill(f, "Asha Roy", "9830000001")
        Answers.Enqueue("No")
        f.btn_Add.PerformClick()
        Fill(f, "Bina Das", "9830000002")
        ' On the 200 package, a discount of 20 and an advance of 100 give a due of 200 - 20 - 100
        ' = 80, which the slip must show.
        f.txtDiscount.Text = "20"
        f.txtAdvance.Text = "100"
        ' The MRD and invoice numbers are read before Add, because these are the numbers the saved
        ' row and the slip must carry.
        Dim mrd As String = f.txtMRDNo.Text
        Dim invoice As String = f.txtInvoiceNo.Text
        Answers.Enqueue("Yes")
        f.btn_Add.PerformClick()
        Pump()

        Dim rows = Query("Select patient_name, mrd_no, serial_no, current_status, package_name, package_price, advance_payment, invoice_no from t_patient order by id").Rows
        Assert.That(rows.Count, [Is].EqualTo(2))
        ' Each save takes its own MRD number, and serial numbers run 1 then 2 in the order the
        ' patients were saved.
        Assert.That(rows(0)("mrd_no"), [Is].Not.EqualTo(rows(1)("mrd_no")))
        Assert.That({rows(0)("serial_no"), rows(1)("serial_no")}, [Is].EqualTo({1, 2}))
        Assert.That(rows(1)("current_status"), [Is].EqualTo("Step I - Reception"))
        ' package_price comes back as the typed string "200", while advance_payment comes back as
        ' the number 100.
        Assert.That({rows(1)("mrd_no"), rows(1)("package_name"), rows(1)("package_price"), rows(1)("advance_payment"), rows(1)("invoice_no")},
                    [Is].EqualTo({mrd, "DOCTORS CHECK UP", "200", 100, invoice}))
        ' Answering Yes to the print closes and disposes the reception form.
        Assert.That(f.IsDisposed)
        Assert.That(Preview(), Does.Contain("patient_name: Bina Das").And.Contain("invoice_no: " & invoice).And.Contain("Rate: 200") _
                    .And.Contain("Discount: 20").And.Contain("Advance: 100").And.Contain("Due: 80").And.Contain("payment_mode: CASH"))

        ' A new form lists both saved patients. Selecting a row switches the mode label and loads
        ' that patient into the boxes.
        f = New frmPatientEntry()
        f.Show()
        Pump()
        Assert.That(f.lvPatientList.Items.Count, [Is].EqualTo(2))
        f.lvPatientList.Items(0).Selected = True
        Assert.That(f.lbl_Mode.Text, [Is].EqualTo("Edit / Delete"))
        Assert.That(f.txtPatientName.Text, [Is].EqualTo("Asha Roy"))
        f.txtAge.Text = "55"
        f.btn_Edit.PerformClick()
        ' Edit stores the changed age of 55 as a number on the picked patient's row.
        Assert.That(Query("Select age from t_patient where patient_name = 'Asha Roy'").Rows(0)(0), [Is].EqualTo(55))
        f.lvPatientList.Items(1).Selected = True
        f.btn_Delete.PerformClick()
        ' Deleting the second listed patient leaves only the first, both in the table and in the
        ' list.
        Assert.That(Query("Select patient_name from t_patient").Rows.Cast(Of DataRow).Select(Function(r) r(0)), [Is].EqualTo({"Asha Roy"}))
        Assert.That(f.lvPatientList.Items.Count, [Is].EqualTo(1))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub AnEmptyRequiredFieldIsRefusedWithItsErrorIcon()
        Dim f As New frmPatientEntry()
        f.Show()
        Pump()
        ' The contact number is empty and no answer is queued, because the refusal comes before
        ' any print question.
        Fill(f, "Asha Roy", "")
        f.btn_Add.PerformClick()
        Assert.That(f.err1.GetError(f.txtContactNo), [Is].EqualTo("This field is required."))
        Assert.That(Query("Select * from t_patient").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test> Public Sub AReturningPatientFoundByMobileKeepsTheMRDNumber()
        Dim mrd As String = Register("Asha Roy", "9830000001")
        Dim f As New frmPatientEntry()
        f.Show()
        Pump()
        ' Typing part of the mobile number is enough to list the one patient registered with it.
        f.txtSearchMobile.Text = "98300"
        Assert.That(f.lvSearchList.Items.Count, [Is].EqualTo(1))
        f.lvSearchList.Items(0).Selected = True
        ' Selecting a search hit loads the old MRD number and name but stays in Add mode, so Add
        ' records a new visit rather than editing the old one.
        Assert.That({f.txtMRDNo.Text, f.txtPatientName.Text, f.lbl_Mode.Text}, [Is].EqualTo({mrd, "Asha Roy", "Add"}))
        f.cmbDoctorName.Text = "Dr. Sample Doctor A"
        f.cmbPackageName.Text = "REVIEW CHECK UP"
        f.cmbPackagePrice.Text = "0"
        Answers.Enqueue("No")
        f.btn_Add.PerformClick()
        Dim rows = Query("Select mrd_no, serial_no from t_patient order by id").Rows
        ' The second visit reuses the first visit's MRD number and takes the next serial, 2.
        Assert.That({rows(1)("mrd_no"), rows(1)("serial_no")}, [Is].EqualTo({mrd, 2}))
    End Sub

    <Test> Public Sub CounselAPatientAfterTheDoctorAndPrint()
        Dim mrd As String = Register("Asha Roy", "9830000001")
        ' The doctor's step (frmDoctorOT_01) hands the visit on with this status.
        SeenByTheDoctor()
        Dim f As New frmOTConsulling_01()
        f.Show()
        Pump()
        ' Counselling lists the one patient who was given the doctor step's status.
        Assert.That(f.lvPatientList.Items.Count, [Is].EqualTo(1))
        f.lvPatientList.Items(0).Selected = True
        ' The serial shown is the registration's serial, which is 1 for the only patient.
        Assert.That({f.txtMRDNo.Text, f.txtPatientName.Text, f.txtSerial.Text}, [Is].EqualTo({mrd, "Asha Roy", "1"}))
        f.cmbCounsellorName.Text = "Sample Counsellor"
        f.cmbPackageName.Text = "CATARACT SURGERY WITH INDIAN IOL"
        f.cmbPackagePrice.Text = "3500"
        Answers.Enqueue("Yes")
        f.btn_Add.PerformClick()
        Pump()

        Dim row = Query("Select counsellor_id, counsellor_name, mrd_no, package_decided, package_price from t_otcounselling").Rows(0)
        ' The counsellor id is filled from the chosen name, and the price is stored as the number
        ' 3500.
        Assert.That(row.ItemArray, [Is].EqualTo({"CSLR001", "Sample Counsellor", mrd, "CATARACT SURGERY WITH INDIAN IOL", 3500}))
        ' Saving the counselling moves the patient's status on to counselling.
        Assert.That(Query("Select current_status from t_patient").Rows(0)(0), [Is].EqualTo("Step IV - OT Counselling"))
        Assert.That(Preview(), Does.Contain("package_decided: CATARACT SURGERY WITH INDIAN IOL").And.Contain("mrd_no: " & mrd))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub CounsellingWithoutACounsellorIsRefused()
        Register("Asha Roy", "9830000001")
        SeenByTheDoctor()
        Dim f As New frmOTConsulling_01()
        f.Show()
        Pump()
        f.lvPatientList.Items(0).Selected = True
        f.cmbPackageName.Text = "OCT"
        f.cmbPackagePrice.Text = "900"
        ' No counsellor is chosen and no answer is queued, because Add is refused before it asks
        ' about printing.
        f.btn_Add.PerformClick()
        Assert.That(f.err1.GetError(f.cmbCounsellorName), [Is].EqualTo("This field is required."))
        Assert.That(Query("Select * from t_otcounselling").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test> Public Sub FindAdviceAddsTheChosenAdvice()
        ' The OT screen's default instance is used, because Find Advice adds its choice to that
        ' instance, not to one made with New.
        Dim ot = Eye_Hospital.My.MyProject.Forms.frmDoctorOT_02
        ot.Show()
        Pump()
        ot.btnFindAdvice.PerformClick()
        Dim pick = Eye_Hospital.My.MyProject.Forms.frmFindAdvice
        pick.txtSearch.Text = "diabetic"
        ' Typing in the search box narrows the advice list to a single entry.
        Assert.That(pick.lvAdviceList.Items.Count, [Is].EqualTo(1))
        pick.lvAdviceList.Items(0).Selected = True
        pick.btnSelect.PerformClick()
        ' The chosen advice is added to the OT screen's list as its first numbered line, ending in
        ' a new line.
        Assert.That(ot.Advice_List(), [Is].EqualTo("1. DIABETIC DIET" & Environment.NewLine))
        ' Select closes the picker form.
        Assert.That(pick.IsDisposed)
        Assert.That(Errors, [Is].Empty)
    End Sub

    ''' <summary>Saves the screen's record with its toolbar's Add and prints it.</summary>
    Private Sub SaveAndPrint(ByVal f As Form)
        ' Yes is queued before the click, because Add asks whether to print the saved record.
        Answers.Enqueue("Yes")
        Click(f, "btn_Add")
    End Sub

    ''' <summary>Picks the patient in the screen's list of the patients waiting for its step.</summary>
    Private Sub Pick(ByVal f As Form, ByVal mrd As String)
        f.Show()
        Pump()
        Dim list As ListView = Ctl(f, "lvPatientList")
        ' The list must hold exactly one row, and that row's seventh column must show this MRD
        ' number. The form's name labels the failure, so a broken step names its screen.
        Assert.That(list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(6).Text), [Is].EqualTo({mrd}), f.Name)
        list.Items(0).Selected = True
    End Sub

    Private Function Status() As String
        ' Only the first row is read, which fits because the tests using this method register a
        ' single patient.
        Return CStr(Query("Select current_status from t_patient").Rows(0)(0))
    End Function

    <Test>
    Public Sub APatientRegisteredAtReceptionGoesThroughEveryStep()
        ' Each screen lists only the patients whose status is the previous step's. The steps
        ' therefore must run in this order, and each save is checked to have moved the status on.
        Dim mrd As String = Register("Asha Roy", "9830000001")

        Dim optom As New frmOptomiest_03()
        Pick(optom, mrd)
        optom.cmbOptomiestName.Text = "Dr. Sample Optometrist"
        SaveAndPrint(optom)
        Assert.That(Status(), [Is].EqualTo("Step II - Optometrist"))
        Assert.That(Preview(), Does.Contain("t_optom_1: 1 row(s)").And.Contain("mrd_no: " & mrd))

        Dim doctor As New frmDoctorOT_01()
        Pick(doctor, mrd)
        ' The doctor screen fills in the doctor chosen at registration.
        Assert.That(doctor.cmbDoctorName.Text, [Is].EqualTo("Dr. Sample Doctor A"))
        doctor.txtInTime.Text = "10:30 AM"
        SaveAndPrint(doctor)
        Assert.That(Status(), [Is].EqualTo("Step III - Doctor"))
        Assert.That(Preview(), Does.Contain("t_dchamber: 1 row(s)").And.Contain("doctor_name: Dr. Sample Doctor A"))

        Dim counsel As New frmOTConsulling_01()
        Pick(counsel, mrd)
        counsel.cmbCounsellorName.Text = "Sample Counsellor"
        counsel.cmbPackageName.Text = "CATARACT SURGERY WITH INDIAN IOL"
        counsel.cmbPackagePrice.Text = "3500"
        SaveAndPrint(counsel)
        Assert.That(Status(), [Is].EqualTo("Step IV - OT Counselling"))
        Assert.That(Preview(), Does.Contain("t_otcounselling: 1 row(s)").And.Contain("package_price: 3500"))

        Dim optical As New frmOptical_01()
        Pick(optical, mrd)
        optical.txtOrderNo.Text = "ORD-1"
        SaveAndPrint(optical)
        Assert.That(Status(), [Is].EqualTo("Step V - Optical"))
        Assert.That(Preview(), Does.Contain("t_optical: 1 row(s)").And.Contain("order_no: ORD-1"))

        Dim ot As New frmDoctorOT_02()
        Pick(ot, mrd)
        ' The OT screen loads the package and price decided at counselling, as strings in its
        ' boxes.
        Assert.That({ot.txtMRDNo.Text, ot.cmbPackageName.Text, ot.cmbPackagePrice.Text}, [Is].EqualTo({mrd, "CATARACT SURGERY WITH INDIAN IOL", "3500"}))
        ot.cmbDoctorName.Text = "Dr. Sample Doctor A"
        ot.txtInTime.Text = "9:00 AM"
        ot.cmbStatus.SelectedIndex = 1
        ot.txtAdvice.Text = "Avoid water in the eye"
        ' The advice is added to the list before saving, so the OT record is saved with an advice
        ' entry.
        ot.btnAddToList.PerformClick()
        SaveAndPrint(ot)
        ' Saving the OT record moves the status from the optical step to Step VII.
        Assert.That(Status(), [Is].EqualTo("Step VII - OT Discharge"))
        Assert.That(Preview(), Does.Contain("t_ot: 1 row(s)").And.Contain("mrd_no: " & mrd))
        Assert.That(Errors, [Is].Empty)
        ' The print question may be the only message shown across all the steps.
        Assert.That(Messages.Where(Function(m) m <> "Record Saved. Do you want to print it ?"), [Is].Empty)
    End Sub

End Class
