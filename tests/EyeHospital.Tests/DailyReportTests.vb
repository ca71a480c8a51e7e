Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>Report > Send Daily Report (frmSync) and Report > Sync Database (Sync_DB), against the mail and sync stand-ins.</summary>
Public Class DailyReportTests

    ''' <summary>
    ''' Runs before each test so the rows inserted below are added to the state that
    ''' UseScratchDatabase sets up, and the counts taken in each test start from that state.
    ''' </summary>
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    ''' <summary>
    ''' Runs after each test; frmSync and Sync_DB are shown with Show and are not closed by the
    ''' tests themselves.
    ''' </summary>
    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Two patients, one bill and one purchase are all dated the same day, so the report for that
    ''' day should count both registrations, bill 1500 and attach a purchase register workbook
    ''' beside the main one.
    ''' </summary>
    <Test> Public Sub TheDaysReportIsMailedWithBothWorkbooks()
        Dim day As Date = Now
        ' Both patients are referred as Paying, so the body's Paying count equals the registration
        ' total of 2.
        Insert("t_patient", "patient_name", "Asha", "mrd_no", "MRD-1", "sex", "Female", "age", 40, "refered_for", "Paying", "insurance", "No", "doctor_name", "Dr. Rao", "enquiry_date", day, "current_status", "Step I - Reception")
        Insert("t_patient", "patient_name", "Bina", "mrd_no", "MRD-2", "sex", "Female", "age", 35, "refered_for", "Paying", "insurance", "No", "doctor_name", "Dr. Rao", "enquiry_date", day, "current_status", "Step I - Reception")
        ' Only total feeds the asserted text "Total Billing :- Rs. 1500"; advance and balance are
        ' not checked.
        Insert("t_billing", "bill_to", "Asha", "mrd_no", "MRD-1", "invoice_no", "INV-1", "bill_date", day, "total", 1500, "discount", 0, "advance", 1000, "balance", 500)
        Insert("t_purchase_register", "purchase_date", day, "supplier_id", "SUP001", "supplier_name", "Supplier", "serial", 1, "indent_no", "IND-1", "item_type", "Frame", "item_purchased", 2, "purchase_value", 800, "amount_paid", 800, "discount", 0, "due", 0)
        Insert("t_email_list", "group_name", "Owners", "person_name", "Owner", "email_id", "owner@hospital.example")
        Insert("m_email_group", "group_name", "Owners")
        ' Counting first lets the check compare against the earlier total instead of assuming no
        ' mail to this address exists yet.
        Dim before As Integer = MailsTo("owner@hospital.example").Count

        Dim f As New frmSync()
        f.Show()
        ' The report date is set before the group is chosen and before Send, so the mail covers
        ' the inserted day.
        f.dtpReportDate.Value = day
        f.cmbEmailGroup.Text = "Owners"
        Assert.That(f.lvEmail_List.Items.Count, [Is].EqualTo(1))
        f.btnSend.PerformClick()

        ' Exactly one message box, reading Done, is expected; any other message fails here.
        Assert.That(Messages, [Is].EqualTo({"Done"}))
        Dim mails = MailsTo("owner@hospital.example")
        Assert.That(mails.Count, [Is].EqualTo(before + 1))
        Dim mail As String = mails.Last()
        ' Workbook names use dd_MMM_yyyy: two-digit day, abbreviated month and four-digit year
        ' joined by underscores, with the purchase register file carrying a purchase_register_
        ' prefix.
        Assert.That(mail, Does.Contain(day.ToString("dd_MMM_yyyy") & ".xlsx").And.Contain("purchase_register_" & day.ToString("dd_MMM_yyyy") & ".xlsx"))
        ' Both counts come from the two inserted patients; the billing figure is the single bill's
        ' total.
        Assert.That(mail, Does.Contain("Total Patient Registration :</strong> 2").And.Contain("Paying</strong> (2)").And.Contain("Total Billing  :- Rs. 1500"))
    End Sub

    ''' <summary>
    ''' A first Sync should send every local m_area row and mark it; a second Sync must send nothing
    ''' and raise no message.
    ''' </summary>
    <Test> Public Sub SyncSendsEachNewRowOnce()
        Insert("m_area", "area_name", "Burnpur")
        Insert("m_area", "area_name", "Kulti")
        ' This counts all local m_area rows, not just the two inserted, so the check below expects
        ' every local row to reach the server.
        Dim local As Integer = Query("Select * from m_area").Rows.Count
        ' A lambda so each call runs a fresh count(*) against the server connection; CInt turns
        ' the returned scalar into an Integer.
        Dim server = Function() CInt(MySqlHelper.ExecuteScalar(MCP.cnServer(), "select count(*) from m_area"))
        Dim onServer As Integer = server()

        Dim f As New Sync_DB()
        f.Show()
        f.Sync()
        Assert.That(f.Label1.Text, [Is].EqualTo("Database Synchronized"))
        ' The server grows by exactly the local row count, so no row may be sent twice or skipped
        ' in one pass.
        Assert.That(server(), [Is].EqualTo(onServer + local))
        ' Rows with a NULL sync column are the ones not yet sent; none may remain after Sync.
        Assert.That(Query("Select * from m_area where sync IS NULL").Rows.Count, [Is].EqualTo(0))
        ' Sync also marks other tables, such as the employee list, with sync = 1.
        Assert.That(Query("Select * from t_employee_list where sync = 1").Rows.Count, [Is].GreaterThan(1))

        ' Running Sync again must not resend rows already marked, so the server count stays where
        ' it was.
        f.Sync()
        Assert.That(server(), [Is].EqualTo(onServer + local))
        Assert.That(Messages, [Is].Empty)
    End Sub

End Class
