Imports System.IO
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

''' <summary>Report > Send Daily Report (frmSync) and Report > Sync Database (Sync_DB), against the mail and sync stand-ins.</summary>
Public Class DailyReportTests

    Private conn As SqlCeConnection

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
        conn = New SqlCeConnection(MCP.cn())
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    Private Sub Run(ByVal sql As String, ParamArray values() As Object)
        Dim cmd As New SqlCeCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        conn.Open() : cmd.ExecuteNonQuery() : conn.Close()
    End Sub

    Private Shared Function MailDir() As String
        Return Path.Combine(If(Environment.GetEnvironmentVariable("EYEHOSPITAL_MAIL_DIR"), "/tmp/eyehospital-mail"), "new")
    End Function

    <Test> Public Sub TheDaysReportIsMailedWithBothWorkbooks()
        Dim day As Date = Date.Today
        Run("Insert into t_patient (patient_name, mrd_no, sex, age, refered_for, insurance, doctor_name, enquiry_date, current_status) Values ('Asha', 'MRD-1', 'Female', 40, 'Paying', 'No', 'Dr. Rao', @p0, 'Step I - Reception')", day)
        Run("Insert into t_billing (bill_to, mrd_no, invoice_no, bill_date, total, discount, advance, balance) Values ('Asha', 'MRD-1', 'INV-1', @p0, 1500, 0, 1000, 500)", day)
        Run("Insert into t_purchase_register (purchase_date, supplier_id, supplier_name, serial, indent_no, item_type, item_purchased, purchase_value, amount_paid, discount, due) Values (@p0, 'SUP001', 'Supplier', 1, 'IND-1', 'Frame', 2, 800, 800, 0, 0)", day)
        Run("Insert into t_email_list (group_name, person_name, email_id) Values ('Owners', 'Owner', 'owner@hospital.example')")
        Run("Insert into m_email_group (group_name) Values ('Owners')")
        Dim before As Integer = If(Directory.Exists(MailDir()), Directory.GetFiles(MailDir()).Length, 0)

        Dim f As New frmSync()
        f.Show()
        f.dtpReportDate.Value = day
        f.cmbEmailGroup.Text = "Owners"
        Assert.That(f.lvEmail_List.Items.Count, [Is].EqualTo(1))
        f.btnSend.PerformClick()

        Assert.That(Messages, [Is].EqualTo({"Done"}))
        Dim mail As String = Directory.GetFiles(MailDir()).Select(Function(m) File.ReadAllText(m)).Last(Function(m) m.Contains("owner@hospital.example"))
        Assert.That(Directory.GetFiles(MailDir()).Length, [Is].EqualTo(before + 1))
        Assert.That(mail, Does.Contain(day.ToString("dd_MMM_yyyy") & ".xlsx").And.Contain("purchase_register_" & day.ToString("dd_MMM_yyyy") & ".xlsx"))
        Assert.That(mail, Does.Contain("Total Patient Registration :</strong> 1").And.Contain("Paying</strong> (1)").And.Contain("Total Billing  :- Rs. 1500"))
    End Sub

    <Test> Public Sub SyncSendsEachNewRowOnce()
        Run("Insert into m_area (area_name) Values ('Burnpur')")
        Run("Insert into m_area (area_name) Values ('Kulti')")
        Dim local As Integer = Query("Select * from m_area").Rows.Count
        Dim server = Function() CInt(MySqlHelper.ExecuteScalar(MCP.cnServer(), "select count(*) from m_area"))
        Dim onServer As Integer = server()

        Dim f As New Sync_DB()
        f.Show()
        f.Sync()
        Assert.That(f.Label1.Text, [Is].EqualTo("Database Synchronized"))
        Assert.That(server(), [Is].EqualTo(onServer + local))
        Assert.That(Query("Select * from m_area where sync IS NULL").Rows.Count, [Is].EqualTo(0))
        Assert.That(Query("Select * from t_employee_list where sync = 1").Rows.Count, [Is].GreaterThan(1))

        f.Sync()
        Assert.That(server(), [Is].EqualTo(onServer + local))
        Assert.That(Messages, [Is].Empty)
    End Sub

End Class
