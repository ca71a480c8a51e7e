''' <summary>
''' Builds and emails a daily hospital report. Daily_Patient_Records queries the patient entries,
''' bills and bill items for the day chosen in a DateTimePicker. It writes an HTML summary of counts
''' and money totals into a StringBuilder and collects the three result tables in one DataSet, which
''' is saved as an Excel workbook. It then asks clsInventory for an extra report file and passes the
''' body and the attachment paths to sendmail. sendmail sends one HTML message over SMTP, configured
''' from My.Settings, to every address in the ListView, and shows the outcome in a message box.
''' </summary>
Public Class EmailRpt

    ''' <summary>
    ''' Takes the recipient list, the report date, the supplier choice that is forwarded to the
    ''' inventory report, and a SQL CE connection. The body is built first and the workbook is saved
    ''' only after all three tables are in ds, because the export needs every table.
    ''' </summary>
    Public Shared Sub Daily_Patient_Records(ByVal lvEmail_List As ListView, ByVal DateTimePicker1 As DateTimePicker, ByVal cmbSupplier As ComboBox, ByVal Connnayan_hospital As Data.SqlServerCe.SqlCeConnection)
        'body Related Variables
        Dim sb As New Text.StringBuilder
        Dim xc, StatusCount, conc, c, WithInsurance, WithoutInsurance As Integer
        Dim comma As String

        'Workbook Related variables
        Dim ds As New DataSet
        Dim dt_Report As New DataTable
        Dim sql As String
        ' CONVERT style 106 renders a date as text in the form dd mon yyyy, so the picker value is
        ' formatted as dd MMM yyyy with the invariant culture to compare equal (day 5 of March
        ' becomes "05 Mar" plus the year), and any time of day on that date matches.
        sql = " where CONVERT(nvarchar(15), enquiry_date, 106) = '" & DateTimePicker1.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"
        dt_Report = MCP_CE.GetDataTable(STRSQL.t_patient(sql), Connnayan_hospital)
        ' Each table added to ds needs a distinct TableName, because DataSet.Tables.Add throws on
        ' a duplicate name; the later tables use Sales_Report and Sales_Items.
        dt_Report.TableName = "Patient Entry"
        ds.Tables.Add(dt_Report)

        Dim PE, rb, pg, tp, sw As Integer
        PE = dt_Report.Rows.Count
        ' Each count is an exact match on the For column, so rows with any other value or a null
        ' are left out, and the four category counts can add up to less than PE.
        rb = (From a In dt_Report Where a.Field(Of String)("For") = "RSBY").ToList.Count
        pg = (From a In dt_Report Where a.Field(Of String)("For") = "Paying").ToList.Count
        tp = (From a In dt_Report Where a.Field(Of String)("For") = "TPA").ToList.Count
        sw = (From a In dt_Report Where a.Field(Of String)("For") = "Swasthya Sathi").ToList.Count
        sb.AppendLine("<p style=""text-align: center;""><span style=""color: #808080;""><strong>OPD Details of " & DateTimePicker1.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & " :-</strong></span></p><hr/>")
        sb.AppendLine("<p><strong>Total Patient Registration :</strong> " & PE & " , <strong>RBSY</strong> (" & rb & "), <strong>Paying</strong> (" & pg & "), <strong>TPA</strong> (" & tp & "), <strong>Swasthya Sathi</strong> (" & sw & ")</p>")
        WithInsurance = (From a In dt_Report Where a.Field(Of String)("Insurance") = "Yes").ToList.Count
        WithoutInsurance = (From a In dt_Report Where a.Field(Of String)("Insurance") = "No").ToList.Count
        sb.AppendLine("<p><strong>Patients  :- </strong><strong>With Insurance :</strong> (" & WithInsurance & ") , <strong>Without Insurance</strong> (" & WithoutInsurance & ")</p>")

        sb.AppendLine("<p><strong>Reffer By  :- </strong>")
        Dim dv As New DataView()
        Dim dt As New DataTable()
        dv = dt_Report.DefaultView
        ' ToTable(True, column) returns one row per distinct value of that column, and each value
        ' is then counted by scanning dt_Report again; every section below repeats this pattern.
        dt = dv.ToTable(True, "Refered By")
        For i = 0 To (dt.Rows.Count - 1)
            ' The comma is dropped only after the last distinct value: for doctor values A, A, B
            ' the output is "A : (2) ," followed by "B : (1) ".
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            c = (From a In dt_Report Where a.Field(Of String)("Refered By") = "" & dt.Rows(i).Item("Refered By") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Refered By") & " :</strong> (" & c & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Current Status  :- </strong>")
        ' DefaultView has no filter or sort applied here, so each section sees every row fetched
        ' for the day.
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Current Status")
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            StatusCount = (From a In dt_Report Where a.Field(Of String)("Current Status") = "" & dt.Rows(i).Item("Current Status") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Current Status") & " :</strong> (" & StatusCount & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Patient Treatment by Doctor   :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Doctor Name")
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            conc = (From a In dt_Report Where a.Field(Of String)("Doctor Name") = "" & dt.Rows(i).Item("Doctor Name") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Doctor Name") & " :</strong> (" & conc & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Package Selected at Reception  :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Package Name")

        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            xc = (From a In dt_Report Where a.Field(Of String)("Package Name") = "" & dt.Rows(i).Item("Package Name") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Package Name") & " :</strong> (" & xc & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Patient From Area / Locality  :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Area / Locality")
        Dim pfa As Integer
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            pfa = (From a In dt_Report Where a.Field(Of String)("Area / Locality") = "" & dt.Rows(i).Item("Area / Locality") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Area / Locality") & " :</strong> (" & pfa & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Patient Type  :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Patient Type")
        Dim PatientTypeCount As Integer
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            PatientTypeCount = (From a In dt_Report Where a.Field(Of String)("Patient Type") = "" & dt.Rows(i).Item("Patient Type") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Patient Type") & " :</strong> (" & PatientTypeCount & ") " & comma & "")
        Next
        sb.Append("</p>")


        sb.AppendLine("<p><strong>Sex  :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Sex")
        Dim SexCount As Integer
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            SexCount = (From a In dt_Report Where a.Field(Of String)("Sex") = "" & dt.Rows(i).Item("Sex") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Sex") & " :</strong> (" & SexCount & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.AppendLine("<p><strong>Age  :- </strong>")
        dv = dt_Report.DefaultView
        dt = dv.ToTable(True, "Age")
        Dim a_g As Integer
        For i = 0 To (dt.Rows.Count - 1)
            If i = (dt.Rows.Count - 1) Then
                comma = ""
            Else
                comma = ","
            End If
            a_g = (From a In dt_Report Where a.Field(Of Integer)("Age") = "" & dt.Rows(i).Item("Age") & "").ToList.Count
            sb.Append("<strong>" & dt.Rows(i).Item("Age") & " :</strong> (" & a_g & ") " & comma & "")
        Next
        sb.Append("</p>")

        sb.Append("<hr/>")

        ' dt_Report now refers to the billing table; the patient table stays reachable through ds.
        sql = " where CONVERT(nvarchar(15), a.bill_date, 106) = '" & DateTimePicker1.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"
        dt_Report = MCP_CE.GetDataTable(STRSQL.t_billing(sql), Connnayan_hospital)
        dt_Report.TableName = "Sales_Report"
        ds.Tables.Add(dt_Report)

        Dim TotalBilling, AmountReceived, Due As Integer
        ' Sum over an empty table gives 0, so a day with no bills reports Rs. 0 for all three
        ' figures.
        TotalBilling = dt_Report.AsEnumerable.Sum(Function(r) r.Field(Of Int32)("Total"))
        AmountReceived = dt_Report.AsEnumerable.Sum(Function(r) r.Field(Of Int32)("Advance"))
        Due = dt_Report.AsEnumerable.Sum(Function(r) r.Field(Of Int32)("Balance"))
        sb.AppendLine("<p><strong>Total Billing  :- Rs. " & TotalBilling & "</strong>, <strong>Amount Received  :- Rs. " & AmountReceived & "</strong>, <strong>Due  :- Rs. " & Due & "</strong></p>")

        ' Bill items go only into the workbook; nothing from them appears in the mail body.
        sql = " where CONVERT(nvarchar(15), a.bill_date, 106) = '" & DateTimePicker1.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"
        dt_Report = MCP_CE.GetDataTable(STRSQL.t_billing_items(sql), Connnayan_hospital)
        dt_Report.TableName = "Sales_Items"
        ds.Tables.Add(dt_Report)

        sb.Append("<hr/>")
        ' Now.ToString uses the current culture, unlike the invariant date formats used in the
        ' queries.
        sb.AppendLine("<p style=""text-align: center;""><span style=""color: #999999;"">Report Sent through&nbsp;Fenvanix Eye Hospital Software ( PC Ref. No. : " & P.Get_ID() & " ) at&nbsp;" & Now.ToString & "</span></p>")

        Dim Inv_report As String

        '--------Save As Excel and Atatch with Email-----------------
        ExcelExport.DataSetToExcel(ds, Report_Directory, "" & DateTimePicker1.Value.ToString("dd_MMM_yyyy") & "")
        ' The ListBox serves only as a list of attachment file paths for sendmail.
        Dim LstAttachments As New ListBox
        ' Report_Directory is joined directly to the file name, so it must already end with a path
        ' separator. The name uses the same culture-dependent dd_MMM_yyyy format as the export
        ' call, so the path matches the saved workbook.
        LstAttachments.Items.Add("" & Report_Directory & "" & DateTimePicker1.Value.ToString("dd_MMM_yyyy") & ".xlsx")

        Inv_report = clsInventory.Inventory_Report(DateTimePicker1, cmbSupplier, Connnayan_hospital)

        ' An empty string from Inventory_Report means there is no inventory file; any other value
        ' is taken as a file path to attach.
        Select Case Inv_report
            Case ""
            Case Else
                LstAttachments.Items.Add(Inv_report)
        End Select
        sendmail(lvEmail_List, "Report for " & DateTimePicker1.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), sb.ToString, LstAttachments)
    End Sub

    ''' <summary>
    ''' Sends one HTML message to all recipients in a single SMTP call. Errors from any step are
    ''' caught and shown rather than thrown, so callers cannot tell success from failure.
    ''' </summary>
    Public Shared Sub sendmail(ByVal lvEmail_List As ListView, ByVal eMail_Subject As String, ByVal eMail_Body As String, ByVal LstAttachments As ListBox)
        Dim SmtpServer As System.Net.Mail.SmtpClient = Nothing
        Dim Email As System.Net.Mail.MailMessage = Nothing
        Try
            SmtpServer = New System.Net.Mail.SmtpClient()
            ' UseDefaultCredentials must be set before Credentials, because setting it replaces
            ' the Credentials property.
            SmtpServer.UseDefaultCredentials = False
            SmtpServer.Credentials = New Net.NetworkCredential("reports@clinic-mailer.example", "YOUR_SMTP_PASSWORD")
            ' Port, SSL and host come from application settings, so the server can change without
            ' a code change.
            SmtpServer.Port = My.Settings.SmtpPort
            SmtpServer.EnableSsl = My.Settings.SmtpSsl
            SmtpServer.Host = My.Settings.SmtpHost

            Email = New System.Net.Mail.MailMessage
            Email.From = New System.Net.Mail.MailAddress("reports@clinic-mailer.example", PC.Hospital_Name & " Software")
            ' Column 1 of each ListView row holds the display name and column 2 holds the address.
            ' Joined as Name<address>, MailAddressCollection.Add parses both parts. A malformed
            ' address throws here, so nothing is sent.
            For n = 0 To lvEmail_List.Items.Count - 1
                '-------Merged list Email and Name----------
                Email.To.Add(lvEmail_List.Items(n).SubItems(1).Text & "<" & lvEmail_List.Items(n).SubItems(2).Text & ">")
            Next

            Email.Subject = eMail_Subject
            ' The body from Daily_Patient_Records is HTML markup, so the message must be flagged
            ' as HTML to render.
            Email.IsBodyHtml = True
            Email.Body = eMail_Body

            For n = 0 To LstAttachments.Items.Count - 1
                ' The item is passed as a file path, so Attachment opens that file; a missing file
                ' throws before Send is reached.
                Email.Attachments.Add(New System.Net.Mail.Attachment(LstAttachments.Items(n)))
            Next
            SmtpServer.Send(Email)
            MsgBox("Done")
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown to the user.
            MsgBox(ex.ToString)
        Finally
            ' Either object may still be Nothing if construction failed. Disposing the message
            ' also releases the attachment file handles.
            If Email IsNot Nothing Then Email.Dispose()
            If SmtpServer IsNot Nothing Then SmtpServer.Dispose()
        End Try
    End Sub
End Class
