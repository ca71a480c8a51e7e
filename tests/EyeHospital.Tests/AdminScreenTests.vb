Imports System.Data.SqlServerCe

''' <summary>
''' The administration screens (users, to-do list, meetings, blog, table ids), the report menu items
''' that open "Under Construction", the dashboard's panels and the DB utility's frame.
''' </summary>
<TestFixture>
Public Class AdminScreenTests

    ''' <summary>
    ''' Every assertion below reads Rows(0) or compares exact row counts, so each test relies on its
    ''' tables starting out as UseScratchDatabase leaves them.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    ''' <summary>
    ''' NUnit runs TearDown whether the test passed or failed, so forms left open by a failed
    ''' assertion are still closed.
    ''' </summary>
    <TearDown>
    Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Fills every field the add-user form checks with a valid value, so a test can blank one field
    ''' and see that field alone refuse the record.
    ''' </summary>
    Private Shared Sub Fill_User(ByVal f As frmAddUser)
        f.cmbUsersGroup.Text = "Manager"
        f.txtUserID.Text = "U01"
        f.txtUserName.Text = "asha"
        f.txtFullName.Text = "Asha Rao"
        f.txtEmail.Text = "asha@example.com"
        f.txtMobile.Text = "9000000001"
        f.txtPassword.Text = "secret"
        f.cmbActive.Text = "Yes"
    End Sub

    <Test>
    Public Sub User_Added_Edited_And_Deleted()
        Dim f = Open(Of frmAddUser)()
        Fill_User(f)
        f.btn_Add.PerformClick()
        ' The selected columns are listed in the same order as the expected array, because the
        ' assertion compares item by item.
        Dim row = Query("select users_group, user_name, full_name, password, active from t_users").Rows(0)
        Assert.That({row(0), row(1), row(2), row(3), row(4)}, [Is].EqualTo({"Manager", "asha", "Asha Rao", "secret", "Yes"}))

        ' The saved row is selected, and Pump runs before the field is changed, so the edit starts
        ' from the loaded record and only the mobile number differs.
        f.lv_t_users.Items(0).Selected = True
        Pump()
        f.txtMobile.Text = "9000000002"
        f.btn_Edit.PerformClick()
        Assert.That(Query("select mobile from t_users").Rows(0)(0), [Is].EqualTo("9000000002"))

        ' The row is selected again before the delete, just as for the edit; the check then covers
        ' both the table and the list view.
        f.lv_t_users.Items(0).Selected = True
        Pump()
        f.btn_Delete.PerformClick()
        Assert.That(Query("select * from t_users").Rows.Count, [Is].EqualTo(0))
        Assert.That(f.lv_t_users.Items.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub User_Without_Password_Is_Refused()
        Dim f = Open(Of frmAddUser)()
        Fill_User(f)
        f.txtPassword.Text = ""
        f.btn_Add.PerformClick()
        Assert.That(Query("select * from t_users").Rows.Count, [Is].EqualTo(0))
        ' With the password blank, no row may be written, and the required-field message must sit
        ' on the password box itself.
        Assert.That(f.err1.GetError(f.txtPassword), [Is].EqualTo("This field is required."))
    End Sub

    <Test>
    Public Sub Assigned_Task_Appears_In_TimeSheet_Task_List()
        Dim f = Open(Of frmtodolist)()
        f.cmbEmpGroup.Text = "Doctor"
        f.cmbEmpName.Text = "Dr. Sample Doctor B"
        f.cmbPriority.Text = "High"
        f.txtTask.Text = "Review the OT list"
        f.btn_Add.PerformClick()
        ' emp_id is never typed into the form: the expected DOC002 is what the form puts with the
        ' chosen doctor's name.
        Dim row = Query("select emp_id, emp_name, priority, task from t_to_do_list").Rows(0)
        Assert.That({row(0), row(1), row(2), row(3)}, [Is].EqualTo({"DOC002", "Dr. Sample Doctor B", "High", "Review the OT list"}))
        Assert.That(f.lv_t_to_do_list.Items.Count, [Is].EqualTo(1))

        Dim sheet = Open(Of frmTimeSheet)()
        ' Find searches nested containers because its second argument is True; indexing (0) fails
        ' the test if the time sheet has no such list.
        Dim tasks = CType(sheet.Controls.Find("lvTaskLists", True)(0), ListView)
        Assert.That(tasks.Items.Count, [Is].EqualTo(1))
        ' Column 6 of the time sheet's task list holds the task text, so the task written by the
        ' to-do form must appear there.
        Assert.That(tasks.Items(0).SubItems(6).Text, [Is].EqualTo("Review the OT list"))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test>
    Public Sub Meeting_Recorded()
        Dim f = Open(Of frmMeetingDetails)()
        f.txtSubject.Text = "Monthly review"
        f.txtTimePeriod.Text = "10:00 - 11:00"
        f.txtParticipants.Text = "Doctors, Nurses"
        f.txtMeetingSummary.Text = "OT timings moved to the morning."
        f.btn_Add.PerformClick()
        Dim row = Query("select meeting_subject, participants, meeting_summary from t_meeting_details").Rows(0)
        Assert.That({row(0), row(1), row(2)}, [Is].EqualTo({"Monthly review", "Doctors, Nurses", "OT timings moved to the morning."}))
        Assert.That(f.lv_t_meeting_details.Items(0).SubItems(2).Text, [Is].EqualTo("Monthly review"))
    End Sub

    <Test>
    Public Sub Blog_Category_And_Post()
        Dim c = Open(Of frmBlogCategory)()
        c.txtCategoryName.Text = "Eye Care"
        c.btn_Add.PerformClick()
        ' The first category in the scratch database is given CAT001, which the post below must
        ' copy.
        Assert.That(Query("select cat_id from b_blog_category where category_name = 'Eye Care'").Rows(0)(0), [Is].EqualTo("CAT001"))

        Dim p = Open(Of BlogContent)()
        p.cmbCategory.Text = "Eye Care"
        p.txtTitle.Text = "Screen time and dry eyes"
        p.txtContent.Text = "Blink often."
        p.txtWrittenBy.Text = "Dr. Sample Doctor A"
        p.cmbPublish.Text = "Yes"
        p.btn_Add.PerformClick()
        Dim row = Query("select cat_id, cat_name, title, publish from b_blog_content").Rows(0)
        ' The post's cat_id is never typed: choosing the category by name must bring CAT001 along
        ' with it.
        Assert.That({row(0), row(1), row(2), row(3)}, [Is].EqualTo({"CAT001", "Eye Care", "Screen time and dry eyes", "Yes"}))
    End Sub

    <Test>
    Public Sub Tables_Columns_And_Next_Id()
        Dim f = Open(Of frmGetColID)()
        Assert.That(f.cmbTable.Items, Has.Member("t_users").And.Member("m_user_role"))
        f.cmbTable.Text = "m_user_role"
        Pump()
        ' Choosing a table in the combo lists its columns in table order and fills in the next id.
        Assert.That(f.lvColumns.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"id", "role_name", "sync"}))
        Assert.That(f.txtNextID.Text, [Is].EqualTo("6"))
    End Sub

    ''' <summary>
    ''' Two patients and a bill of today, put straight into the program's tables, then the
    ''' dashboard's pages and its e-mail report.
    ''' </summary>
    <Test>
    Public Sub Dashboard_Pages_Fill_Their_Panels()
        ' The rows are written straight into the tables, not through any form, so the dashboard
        ' has data for today before it opens.
        Dim cn As New SqlCeConnection(Conn_String)
        For Each p In {"'MRD1', 'Asha', 'Dr. Sample Referrer A', 'Cataract', 'Park Street', 'Teacher', 'Phaco', '15000', 'OT Done', 'Sample Receptionist', 'Ravi'",
                       "'MRD2', 'Bina', 'Doctor Sample Referrer B', 'Glasses', 'Lake Road', 'Clerk', 'Consultation', '300', 'Optometrist', 'Sample Receptionist', 'Ravi'"}
            ' Only the enquiry date is a parameter, so it is stored as a date and time; the other
            ' eleven values are literals matching the eleven columns after enquiry_date, and the
            ' package price goes in as the text '15000'.
            Dim cmd As New SqlCeCommand("insert into t_patient (enquiry_date, mrd_no, patient_name, refered_by, refered_for, area_locality, occupation, package_name, package_price, current_status, receptionist, sales_executive) values (@d, " & p & ")", cn)
            cmd.Parameters.AddWithValue("@d", Now)
            ' The stub's ExecuteNonQuery builds an SQLite command on Connection.Sqlite but does
            ' not open it, so each statement is wrapped in Open and Close.
            cn.Open() : cmd.ExecuteNonQuery() : cn.Close()
        Next
        ' The bill totals 15000: 10000 is paid and 5000 is still due, with one matching Phaco line
        ' item and one attendance row for the nurse, all dated now.
        For Each b In {"insert into t_balance (payment_date, mrd_no, invoice_no, payment_mode, bill_amount, discount, credit_amount, debit_amount, advance, due, balance) values (@d, 'MRD1', 'INV1', 'Cash', 15000, 0, 10000, 0, 0, 5000, 5000)",
                       "insert into t_billing_items (bill_date, invoice_no, mrd_no, patient_name, item_type, particular, rate, quantity, amount) values (@d, 'INV1', 'MRD1', 'Asha', 'Package', 'Phaco', 15000, 1, 15000)",
                       "insert into t_attendance (serial, emp_group, emp_id, emp_name, attendance_date, attendance_time, status, remarks) values (1, 'Nurse', 'NUR001', 'Sample Nurse', @d, '09:00', 'Present', '')"}
            Dim cmd As New SqlCeCommand(b, cn)
            cmd.Parameters.AddWithValue("@d", Now)
            cn.Open() : cmd.ExecuteNonQuery() : cn.Close()
        Next

        Dim f = Open(Of frmDashboard_01)()
        Dim panels = {f.UcPanel1, f.UcPanel2, f.UcPanel3, f.UcPanel4, f.UcPanel5, f.UcPanel6}
        ' On the Home and SalesPerson pages, every panel must have a heading and at least one row;
        ' the page text or heading is passed as the failure message to show which one is empty.
        For Each page In {f.btnHome, f.btnSalesPerson}
            page.PerformClick()
            Pump()
            For Each panel In panels
                Assert.That(panel.Heading, [Is].Not.Empty, page.Text)
                Assert.That(panel.lv.Items.Count, [Is].GreaterThan(0), panel.Heading)
            Next
        Next
        f.btnReportPageIV.PerformClick()
        Pump()
        ' Report page IV must show the 15000 bill in its first panel and the Phaco line item in
        ' its second.
        Assert.That(f.UcPanel1.lv.Items(0).SubItems(1).Text, [Is].EqualTo("15000"))
        Assert.That(f.UcPanel2.lv.Items(0).SubItems(2).Text, [Is].EqualTo("Phaco"))
        Assert.That(Messages, [Is].Empty)

        ' Send Email Report mails the page shown to the chosen group (the mail stand-in keeps it).
        Dim before As Integer = MailsTo("dashboard@hospital.example").Count
        ' The address goes into an e-mail group so the report can be sent to it; the count taken
        ' first makes the check below independent of earlier mails.
        Dim add As New SqlCeCommand("insert into t_email_list (group_name, person_name, email_id) values ('Group1', 'Owner', 'dashboard@hospital.example')", cn)
        cn.Open() : add.ExecuteNonQuery() : cn.Close()
        f.cmbEmailGroup.Text = "Group1"
        f.btnSendEmailReport.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Done"}))
        Dim mails = MailsTo("dashboard@hospital.example")
        Assert.That(mails.Count, [Is].EqualTo(before + 1))
        ' Only the page on screen is mailed: it holds Phaco, but not the headings this test treats
        ' as belonging to other pages.
        Assert.That(mails.Last(), Does.Contain("Phaco").And.Not.Contain("Employees Attendance Report").And.Not.Contain("Step I - Reception"))

        ' "This Month" counts today's patients; a page over a day without bills stays empty.
        f.cmbReportFor.Text = "This Month"
        f.btnHome.PerformClick()
        Pump()
        ' Two patients, MRD1 and MRD2, were entered today, so "This Month" counts 2; the patients
        ' added later are not yet in the table.
        Assert.That(f.UcPanel1.lv.Items(0).SubItems(1).Text, [Is].EqualTo("2"))
        f.cmbReportFor.Text = "Yesterday"
        ' Every bill was dated now, so over yesterday the item panel has no rows.
        f.btnReportPageIV.PerformClick()
        Pump()
        Assert.That(f.UcPanel2.lv.Items, [Is].Empty)
        ' Messages still holds only the "Done" from the mail, so changing the period or page
        ' brought up no message.
        Assert.That(Messages, [Is].EqualTo({"Done"}))

        ' A package sold at price 0 still counts as one sale.
        Insert("t_patient", "enquiry_date", Now, "mrd_no", "MRD3", "patient_name", "Chitra", "refered_by", "Dr. Sample Referrer A", "refered_for", "Review",
               "area_locality", "Park Street", "occupation", "Teacher", "package_name", "Review", "package_price", "0", "current_status", "Optometrist",
               "receptionist", "Sample Receptionist", "sales_executive", "Ravi")
        f.cmbReportFor.Text = "Today"
        f.btnHome.PerformClick()
        Pump()
        ' The Review package was priced "0", yet its row must still count one sale in column 2.
        Assert.That(f.UcPanel3.lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Review").SubItems(2).Text, [Is].EqualTo("1"))

        ' A patient without referrer or occupation counts under a blank name; an item whose type
        ' and name hold an apostrophe shows in the item-wise report.
        Insert("t_patient", "enquiry_date", Now, "mrd_no", "MRD4", "patient_name", "Deepa")
        ' MRD4 has only a date, MRD number and name, so the sales-person page must group it under
        ' a blank referrer, counted once.
        f.btnSalesPerson.PerformClick()
        Pump()
        Assert.That(f.UcPanel1.lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "").SubItems(1).Text, [Is].EqualTo("1"))
        Insert("t_billing_items", "bill_date", Now, "invoice_no", "INV2", "mrd_no", "MRD1", "patient_name", "Asha", "item_type", "Doctor's Fee",
               "particular", "Dr. O'Brien Review", "rate", 500, "quantity", 1, "amount", 500)
        f.btnReportPageIV.PerformClick()
        Pump()
        ' Both the item type and the particular contain an apostrophe; the item-wise report must
        ' still list the row.
        Assert.That(Listed(f.UcPanel2.lv, 2, "Dr. O'Brien Review"), [Is].True)
        Assert.That(Messages, [Is].EqualTo({"Done"}))
    End Sub

End Class
