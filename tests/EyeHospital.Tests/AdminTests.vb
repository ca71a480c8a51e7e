Imports System.Data.SqlServerCe

''' <summary>
''' The reception, administration and accounts screens, each driven through its own form
''' as a user drives it.
''' </summary>
Public Class AdminTests

    ''' <summary>
    ''' Each test starts from UseScratchDatabase, so serial 1, task ids and counts of zero hold for
    ''' every test.
    ''' </summary>
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    ''' <summary>
    ''' Runs after every test, passed or failed, to close the forms it opened.
    ''' </summary>
    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' NUR001 is never typed: the form finds it from the chosen nurse's name, and serial 1 marks
    ''' the first attendance row.
    ''' </summary>
    <Test> Public Sub EmployeeAttendance()
        Dim f As New frmEmployeeAttendence
        f.Show()
        Pump()
        Ctl(f, "cmbEmployeeGroup").Text = "Nurse"
        Ctl(f, "comEname").Text = "Sample Nurse"
        Ctl(f, "txtTime").Text = "09:30"
        Ctl(f, "comStatus").Text = "P"
        Ctl(f, "btn_Add").PerformClick()
        Dim rows As DataTable = Query("select serial, emp_id, emp_name, status from t_attendance")
        Assert.That(rows.Rows.Count, [Is].EqualTo(1))
        Assert.That(rows.Rows(0).ItemArray, [Is].EqualTo(New Object() {1, "NUR001", "Sample Nurse", "P"}))

        ' Picks the saved row by the nurse's name in column 4; the edit then changes only the
        ' status from P to L.
        PickRow(Ctl(f, "lstv_AttEmp"), 4, "Sample Nurse")
        Ctl(f, "comStatus").Text = "L"
        Ctl(f, "btn_Edit").PerformClick()
        Assert.That(Query("select status from t_attendance").Rows(0)(0), [Is].EqualTo("L"))

        PickRow(Ctl(f, "lstv_AttEmp"), 4, "Sample Nurse")
        Ctl(f, "btn_Delete").PerformClick()
        Assert.That(Query("select * from t_attendance").Rows.Count, [Is].EqualTo(0))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub DailyTimesheetWithATask()
        ' A task of the day for the nurse, as the to-do list screen writes it.
        Dim cmd As New SqlCeCommand("insert into t_to_do_list (date, emp_group, emp_id, emp_name, priority, task, status) values (@date, 'Nurse', 'NUR001', 'Sample Nurse', 'High', @task, 'Open')", New SqlCeConnection(Conn_String))
        ' The date is bound as a parameter, so it is stored as a date, not as text.
        cmd.Parameters.AddWithValue("@date", Date.Today)
        cmd.Parameters.AddWithValue("@task", "Sterilise the OT kit")
        ' The stub command does not open its connection, so the test opens it before executing and
        ' closes it after.
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        ' The id is read back from the table, not assumed, so the test can check that the time
        ' sheet copies it exactly.
        Dim taskId As Integer = Query("select id from t_to_do_list").Rows(0)(0)

        Dim f As New frmTimeSheet
        f.Show()
        Pump()
        Assert.That(Errors, [Is].Empty)
        ' Picking the task in column 6 must put its id into txtTaskId.
        PickRow(Ctl(f, "lvTaskLists"), 6, "Sterilise the OT kit")
        Assert.That(f.txtTaskId.Text, [Is].EqualTo(CStr(taskId)))
        Ctl(f, "cmbEmpGroup").Text = "Nurse"
        Ctl(f, "cmbEmpName").Text = "Sample Nurse"
        Ctl(f, "cmbStatus").Text = "Completed"
        ' The first Add has no activity summary, so it must be refused with the required-field
        ' error and write no row.
        Ctl(f, "btn_Add").PerformClick()
        Assert.That(f.err1.GetError(f.txtActivitySummary), [Is].EqualTo("This field is required."))
        Assert.That(Query("select * from t_timesheet").Rows.Count, [Is].EqualTo(0))
        f.txtActivitySummary.Text = "Kit sterilised"
        Ctl(f, "btn_Add").PerformClick()
        Dim rows As DataTable = Query("select task_id, task_details, emp_id, status, activity_summary from t_timesheet")
        ' task_details is copied from the picked task and emp_id is looked up from the nurse's
        ' name; only the status and summary were entered.
        Assert.That(rows.Rows(0).ItemArray, [Is].EqualTo(New Object() {taskId, "Sterilise the OT kit", "NUR001", "Completed", "Kit sterilised"}))

        ' Column 11 of the time sheet list holds the activity summary, which picks the row to edit
        ' and then to delete.
        PickRow(Ctl(f, "lv_t_timesheet"), 11, "Kit sterilised")
        f.txtActivitySummary.Text = "Kit sterilised and packed"
        Ctl(f, "btn_Edit").PerformClick()
        Assert.That(Query("select activity_summary from t_timesheet").Rows(0)(0), [Is].EqualTo("Kit sterilised and packed"))
        PickRow(Ctl(f, "lv_t_timesheet"), 11, "Kit sterilised and packed")
        Ctl(f, "btn_Delete").PerformClick()
        Assert.That(Query("select * from t_timesheet").Rows.Count, [Is].EqualTo(0))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub RolesAndPermissions()
        Dim f As New frmUserRole
        f.Show()
        Pump()
        ' Adding with an empty role name must mark the name box and add nothing; the role is then
        ' added and renamed.
        Ctl(f, "btn_G_Add").PerformClick()
        Assert.That(f.err1.GetError(f.txtRoleName), [Is].EqualTo("This field is required."))
        f.txtRoleName.Text = "Cashier"
        Ctl(f, "btn_G_Add").PerformClick()
        PickRow(Ctl(f, "lv_m_user_role"), 1, "Cashier")
        f.txtRoleName.Text = "Head Cashier"
        Ctl(f, "btn_G_Edit").PerformClick()
        ' The old name must be gone as well as the new one present, which shows the edit replaced
        ' the row and did not insert a second one.
        Assert.That(Query("select role_name from m_user_role").Rows.Cast(Of DataRow).Select(Function(r) r(0)), Has.Member("Head Cashier").And.No.Member("Cashier"))

        f.cmbRoleName.Text = "Head Cashier"
        f.cmbModule.Text = "Accounts"
        f.cmbSubmodule.Text = "Insurance"
        f.cmbCanAdd.Text = "Yes"
        f.cmbCanEdit.Text = "No"
        f.cmbCanDelete.Text = "No"
        f.cmbSeeReport.Text = "Yes"
        f.cmbSeeOnlineReports.Text = "No"
        Ctl(f, "btn_Add").PerformClick()
        Assert.That(Query("select role_name, module, submodule, can_add, can_edit from t_role_permission").Rows(0).ItemArray,
                    [Is].EqualTo(New Object() {"Head Cashier", "Accounts", "Insurance", "Yes", "No"}))
        ' Column 3 of the permission list holds the submodule, which picks the row for the edit
        ' and the delete.
        PickRow(f.lv_t_role_permission, 3, "Insurance")
        f.cmbCanEdit.Text = "Yes"
        Ctl(f, "btn_Edit").PerformClick()
        Assert.That(Query("select can_edit from t_role_permission").Rows(0)(0), [Is].EqualTo("Yes"))
        PickRow(f.lv_t_role_permission, 3, "Insurance")
        Ctl(f, "btn_Delete").PerformClick()
        Assert.That(Query("select * from t_role_permission").Rows.Count, [Is].EqualTo(0))
        f.cmbModule.Text = "Website"
        ' The submodule choices follow the module: Website offers a blank entry and two pages, and
        ' Report offers only the blank entry.
        Assert.That(f.cmbSubmodule.Items, [Is].EqualTo(New String() {"", "Website Contents", "Blog"}))
        f.cmbModule.Text = "Report"
        Assert.That(f.cmbSubmodule.Items, [Is].EqualTo(New String() {""}))

        PickRow(Ctl(f, "lv_m_user_role"), 1, "Head Cashier")
        Ctl(f, "btn_G_Delete").PerformClick()
        Assert.That(Query("select * from m_user_role where role_name = 'Head Cashier'").Rows.Count, [Is].EqualTo(0))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub CodeGroupsAndSubHeads()
        Dim f As New frmCodeGroup
        f.Show()
        Pump()
        f.cmbGroup.Text = "D"
        ' Adding group D with no name must be refused; it is then added, renamed and deleted, and
        ' each step is checked in m_ac_head.
        Ctl(f, "btn_G_Add").PerformClick()
        Assert.That(f.err1.GetError(f.txtGroupName), [Is].EqualTo("This field is required."))
        f.txtGroupName.Text = "Diagnostics"
        Ctl(f, "btn_G_Add").PerformClick()
        PickRow(Ctl(f, "lv_m_ac_head"), 2, "Diagnostics")
        f.txtGroupName.Text = "Diagnostic Supplies"
        Ctl(f, "btn_G_Edit").PerformClick()
        Assert.That(Query("select group_name from m_ac_head where group_code = 'D'").Rows(0)(0), [Is].EqualTo("Diagnostic Supplies"))
        PickRow(Ctl(f, "lv_m_ac_head"), 2, "Diagnostic Supplies")
        Ctl(f, "btn_G_Delete").PerformClick()
        Assert.That(Query("select * from m_ac_head where group_code = 'D'").Rows.Count, [Is].EqualTo(0))

        f.cmbGroupName.Text = "B"
        ' Choosing group B proposes the next sub-head code for that group and fills in the group's
        ' head name; both come from the scratch data.
        Assert.That(f.txtSubHead.Text, [Is].EqualTo("B.7"))
        Assert.That(f.txtHeadName.Text, [Is].EqualTo("Business Travel"))
        f.txtSubHeadName.Text = "Taxi"
        Ctl(f, "btn_Add").PerformClick()
        PickRow(Ctl(f, "lv_m_ac_sub_head"), 4, "Taxi")
        f.txtSubHeadName.Text = "Taxi Fares"
        Ctl(f, "btn_Edit").PerformClick()
        Assert.That(Query("select sub_head, sub_head_name from m_ac_sub_head where sub_head = 'B.7'").Rows(0)(1), [Is].EqualTo("Taxi Fares"))
        PickRow(Ctl(f, "lv_m_ac_sub_head"), 4, "Taxi Fares")
        Ctl(f, "btn_Delete").PerformClick()
        Assert.That(Query("select * from m_ac_sub_head where sub_head = 'B.7'").Rows.Count, [Is].EqualTo(0))
        ' A group code and name containing an apostrophe are written directly; after a refresh, a
        ' sub-head added under that group must still appear in the list.
        Insert("m_ac_head", "group_code", "K'", "group_name", "Kids' Clinic")
        Ctl(f, "btn_G_Refresh").PerformClick()
        f.cmbGroupName.Text = "K'"
        f.txtSubHeadName.Text = "Toys"
        Ctl(f, "btn_Add").PerformClick()
        Assert.That(Listed(Ctl(f, "lv_m_ac_sub_head"), 4, "Toys"), [Is].True)
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub ExpenseBookedAgainstASubHead()
        Dim f As New frmcgExpenses
        f.Show()
        Pump()
        f.dtpExpenseDate.Value = New Date(2026, 12, 14)
        ' 14 December 2026 falls in the year 2026-27, and its month reads Dec-2026.
        Assert.That(Ctl(f, "cmbFy").Text, [Is].EqualTo("2026-27"))
        Assert.That(Ctl(f, "cmbFyMonth").Text, [Is].EqualTo("Dec-2026"))
        f.cmb_S_Head.Text = "B"
        ' Picking the Fuel sub-head fills in its name; the saved row then carries sub-head B.1 and
        ' the group's head name.
        PickRow(Ctl(f, "lv_m_ac_sub_head"), 4, "Fuel")
        Assert.That(f.txtSubHeadName.Text, [Is].EqualTo("Fuel"))
        f.txtExpenseDetails.Text = "Ambulance diesel"
        Ctl(f, "btn_Add").PerformClick()
        ' With no amount, Add must be refused, with the error on the amount box.
        Assert.That(f.err1.GetError(f.txtAmount), [Is].EqualTo("This field is required."))
        f.txtAmount.Text = "2500"
        Ctl(f, "btn_Add").PerformClick()
        Dim rows As DataTable = Query("select fy, fy_month, group_name, head_name, sub_group, sub_head_name, amount from t_fy_expenses")
        Assert.That(rows.Rows(0).ItemArray, [Is].EqualTo(New Object() {"2026-27", "Dec-2026", "B", "Business Travel", "B.1", "Fuel", 2500}))

        PickRow(Ctl(f, "lv_t_fy_expenses"), 8, "Ambulance diesel")
        f.txtAmount.Text = "2700"
        Ctl(f, "btn_Edit").PerformClick()
        Assert.That(Query("select amount from t_fy_expenses").Rows(0)(0), [Is].EqualTo(2700))
        PickRow(Ctl(f, "lv_t_fy_expenses"), 8, "Ambulance diesel")
        ' The year is changed by hand to 2025-26 and saved; the date is then set to the same day
        ' again, this time with a time of day.
        Ctl(f, "cmbFy").Text = "2025-26"
        Ctl(f, "btn_Edit").PerformClick()
        f.dtpExpenseDate.Value = New Date(2026, 12, 14, 9, 30, 0) ' same day, a time of day as when the form opens
        ' With the date at a time of day, the month list must hold exactly two entries.
        Assert.That(Ctl(f, "cmbFyMonth").Items.Count, [Is].EqualTo(2))
        PickRow(Ctl(f, "lv_t_fy_expenses"), 8, "Ambulance diesel")
        Ctl(f, "btn_Edit").PerformClick()
        ' The year chosen by hand must survive the date being set again and a second edit.
        Assert.That(Query("select fy from t_fy_expenses").Rows(0)(0), [Is].EqualTo("2025-26"))
        PickRow(Ctl(f, "lv_t_fy_expenses"), 8, "Ambulance diesel")
        Ctl(f, "btn_Delete").PerformClick()
        Assert.That(Query("select * from t_fy_expenses").Rows.Count, [Is].EqualTo(0))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub ReportHeader()
        Dim f As New frmReportHeader
        f.Show()
        Pump()
        ' The hospital name is filled in from Licence.Hospital before anything is saved.
        Assert.That(f.txtHospitalName.Text, [Is].EqualTo(Licence.Hospital))
        f.txtHeaderLine1.Text = "Healthy Eye for Healthy Future"
        f.txtHeaderLine2.Text = "1 Lake Road"
        f.btnSave.PerformClick()
        f.txtHeaderLine2.Text = "2 Lake Road"
        f.btnSave.PerformClick()
        ' Two saves must leave one row, with id 1 and the later second line: the second save
        ' updates the row and does not add another.
        Assert.That(Query("select id, hospital_name, header_line_2 from t_report_header").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)),
                    [Is].EqualTo({"1|" & Licence.Hospital & "|2 Lake Road"}))
        f.Close()

        ' A fresh form must load the saved header, with the show box checked and the first line
        ' restored.
        f = New frmReportHeader
        f.Show()
        Pump()
        Assert.That(f.chkShowHeader.Checked, [Is].True)
        Assert.That(f.txtHeaderLine1.Text, [Is].EqualTo("Healthy Eye for Healthy Future"))
        ' Unchecking the box must delete the header row and clear the fields; the next save then
        ' writes a new row, again with id 1.
        f.chkShowHeader.Checked = False
        Assert.That(Query("select * from t_report_header").Rows.Count, [Is].EqualTo(0))
        Assert.That(f.txtHeaderLine1.Text, [Is].Empty)
        f.txtHeaderLine1.Text = "New line"
        f.btnSave.PerformClick()
        Assert.That(Query("select id from t_report_header").Rows(0)(0), [Is].EqualTo(1))
        ' The messages tell an insert ("Record Save") from an update ("Record updated
        ' successfully."), in the order of the three saves.
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully.", "Record Save"}))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub UpdateDatabase()
        Dim f As New frmExcuteQuery
        f.Show()
        Pump()
        f.txtSQL.Text = "insert into m_user_role (role_name) values ('Auditor')"
        f.txtPassword.Text = "not the password"
        ' WinForms PerformClick raises Click only when the button can be selected, so while the
        ' button is disabled the statement must not run.
        Assert.That(f.btnExcuteQuery.Enabled, [Is].False)
        f.btnExcuteQuery.PerformClick()
        Assert.That(Query("select * from m_user_role where role_name = 'Auditor'").Rows.Count, [Is].EqualTo(0))
        ' With the right password, the same statement runs once and shows "Done".
        f.txtPassword.Text = "mshflexgrid1"
        f.btnExcuteQuery.PerformClick()
        Assert.That(Query("select * from m_user_role where role_name = 'Auditor'").Rows.Count, [Is].EqualTo(1))
        Assert.That(Messages, [Is].EqualTo({"Done"}))
    End Sub

    <Test> Public Sub RecoverPenDrive()
        Dim f As New frmRecoverPenDrive
        f.Show()
        Pump()
        Dim drives As String() = IO.Directory.GetLogicalDrives()
        ' The disk combo must list the drives in the same order that Directory.GetLogicalDrives
        ' returns them.
        Assert.That(f.cnbDisks.Items.Cast(Of String), [Is].EqualTo(drives))
        f.cnbDisks.SelectedIndex = 0
        ' The drive root from GetLogicalDrives already ends with a separator, so the command's
        ' target is that root followed by *.*.
        Assert.That(f.txtShellCommand.Text, [Is].EqualTo("attrib -h -r -s /s /d " & drives(0) & "*.*"))
    End Sub

    <Test> Public Sub CalculatorStartsTheSystemsCalculator()
        ' The xcalc processes already running are noted first, so that only the one started by the
        ' menu item is counted.
        Dim before = Process.GetProcessesByName("xcalc").Select(Function(p) p.Id).ToList()
        Dim h As New Home()
        h.Show()
        Pump()
        h.CalculatorToolStripMenuItem.PerformClick()
        ' Pump(1500) gives the new process time to appear before the count is taken.
        Pump(1500)
        Dim started = Process.GetProcessesByName("xcalc").Where(Function(p) Not before.Contains(p.Id)).ToList()
        Assert.That(started.Count, [Is].EqualTo(1))
        ' The started calculator is killed so that it does not outlive the test.
        started(0).Kill()
    End Sub

End Class
