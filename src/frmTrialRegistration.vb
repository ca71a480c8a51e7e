' Registers a trial user from the form's fields. Once every required field is filled, it writes
' the company and a trial licence row through the shared MySQL connection, then rebuilds and seeds
' the local database. Register_for_trial runs the stages in a fixed order: server inserts, backup
' of any existing local database file, database and table creation, local header/licence/email
' rows, a notification mail built by Email_Meaasge, default data, and finally the welcome form.
' The progress bar is raised after each stage, so its value shows how far a failed run got. The
' Check_ functions mark empty fields through err1, and Validate_Entry chains them.
Imports MySql.Data.MySqlClient
Public Class frmTrialRegistration
    ''' <summary>
    ''' Holds the same connection object as conn_ls, not a new one. Opening or closing it here
    ''' therefore changes the state seen by any other code that uses conn_ls.
    ''' </summary>
    Dim Conngst_plus_server As MySqlConnection = conn_ls

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRegistration_Click(sender As Object, e As EventArgs) Handles btnRegistration.Click
        Try
            ' Set before any work starts so the bar moves as soon as the button is pressed.
            ' Register_for_trial takes it up to 100 on success.
            ProgressBar1.Value = 5
            Register_for_trial()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Public Sub Register_for_trial()
        Try
            ' Nothing is written anywhere unless every required field is filled. Otherwise the
            ' error marks set by the checks are the only feedback, and the method ends without a
            ' message.
            If Validate_Entry() Then
                Dim cmd As New MySqlCommand()
                ' First server row, one per registration and keyed by PC_Ref_No. The registration
                ' time comes from the local clock through Now.
                cmd.CommandText = "Insert into `t_company_details` (`pc_ref_no`, `registration_date`, `company_name`," & _
                    "`business_type`, `address_line_1`, `address_line_2`, `city`, `state`, `pin_code`, `country`, `email`, `website`, `contact_person_name`, `contact_number`, `how_come_to_know`, `download_from_url`, `marketing_person_name`, `marketing_contact_no`)" & _
                                                " Values (@pc_ref_no, @registration_date, @company_name, @business_type, @address_line_1, @address_line_2, @city, @state, @pin_code, @country, @email, @website, @contact_person_name, @contact_number, @how_come_to_know, @download_from_url, @marketing_person_name, @marketing_contact_no)"
                cmd.Connection = Conngst_plus_server
                With cmd.Parameters
                    .AddWithValue("@pc_ref_no", PC_Ref_No)
                    .AddWithValue("@registration_date", Now)
                    .AddWithValue("@company_name", txtCompanyName.Text)
                    .AddWithValue("@business_type", cmbBusinessType.Text)
                    .AddWithValue("@address_line_1", txtAddressLine1.Text)
                    .AddWithValue("@address_line_2", txtAddressLine2.Text)
                    .AddWithValue("@city", txtCity.Text)
                    .AddWithValue("@state", txtState.Text)
                    .AddWithValue("@pin_code", txtPinCode.Text)
                    .AddWithValue("@country", txtCountry.Text)
                    .AddWithValue("@email", txtEmail.Text)
                    .AddWithValue("@website", txtWebsite.Text)
                    .AddWithValue("@contact_person_name", txtContactPersonName.Text)
                    .AddWithValue("@contact_number", txtContactNumber.Text)
                    .AddWithValue("@how_come_to_know", cmbHowComeToKnow.Text)
                    .AddWithValue("@download_from_url", cmbDownloadFromUrl.Text)
                    .AddWithValue("@marketing_person_name", txtMarketingPersonName.Text)
                    .AddWithValue("@marketing_contact_no", txtMarketingContactNo.Text)
                End With

                ' The shared connection may already be open from other code, so it is opened only
                ' when closed. Calling Open on an open connection throws.
                If (Conngst_plus_server.State = ConnectionState.Closed) Then
                    Conngst_plus_server.Open()
                End If
                cmd.ExecuteNonQuery()

                ProgressBar1.Value = 15

                cmd = New MySqlCommand()
                ' Second server row: a trial licence with key text Free Trial, key_validity 15 and
                ' grace_days 0. Insert_into_t_report_header writes the same values into the local
                ' database.
                cmd.CommandText = "Insert into `t_license_key` (`pc_ref_no`,`company_name`, `licence_key`,  `key_validity`, `grace_days`) Values (@pc_ref_no,@company_name, @licence_key, @key_validity, @grace_days)"
                cmd.Connection = Conngst_plus_server
                With cmd.Parameters
                    .AddWithValue("@pc_ref_no", PC_Ref_No)
                    .AddWithValue("@company_name", txtCompanyName.Text)
                    .AddWithValue("@licence_key", "Free Trial")
                    .AddWithValue("@key_validity", 15)
                    .AddWithValue("@grace_days", 0)
                End With
                If (Conngst_plus_server.State = ConnectionState.Closed) Then
                    Conngst_plus_server.Open()
                End If
                cmd.ExecuteNonQuery()

                ProgressBar1.Value = 25
                ' The server work ends here, so the shared connection is closed before the local
                ' database is touched. If either insert throws, control jumps to the handler below
                ' without reaching this Close.
                Conngst_plus_server.Close()

                ' An existing local database file is moved, not deleted, so registering again
                ' keeps the earlier data under Backup.
                If My.Computer.FileSystem.FileExists(DB_Path & DB_Name) Then
                    ' Milliseconds since the Unix epoch name the backup. For example,
                    ' 1,700,000,000,000.4 ms is rounded into the Long 1700000000000, and the file
                    ' becomes Backup\1700000000000.old, so names normally sort by the time of the
                    ' move.
                    Dim milli As Long = (DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalMilliseconds
                    If Not My.Computer.FileSystem.DirectoryExists(DB_Path & "\Backup") Then
                        My.Computer.FileSystem.CreateDirectory(DB_Path & "\Backup")
                    End If
                    My.Computer.FileSystem.MoveFile(DB_Path & DB_Name, DB_Path & "\Backup\" & milli & ".old")
                End If

                ' The new database is created only after the old file has been moved out of its
                ' path. Tables are created next, before any rows are inserted into them.
                clsDB.Create_DB()
                ProgressBar1.Value = 45


                clsDB.Create_All_Tables()
                ProgressBar1.Value = 65


                ' Insert_into_t_report_header catches and shows its own errors. A failure there
                ' therefore does not stop the mail, the default data or the success message that
                ' follow.
                Insert_into_t_report_header()
                ProgressBar1.Value = 75

                ' This ListView is never shown. It only carries the recipient rows to
                ' EmailRpt.sendmail, with columns group number, name and email.
                Dim objListView As ListView
                objListView = New ListView
                objListView.View = View.Details
                objListView.GridLines = True
                objListView.FullRowSelect = True
                objListView.Columns.Add("Email Group", 100)
                objListView.Columns.Add("Name", 100)
                objListView.Columns.Add("Email ID", 250)
                objListView.Items.Clear()
                Dim lst() As String
                ReDim lst(2)
                lst(0) = 1 : lst(1) = "Vendor" : lst(2) = "info@vendor.example"
                Dim xlst As New ListViewItem(lst)
                objListView.Items.Add(xlst)
                lst(0) = 2 : lst(1) = "Alex Morgan" : lst(2) = "alex.morgan@vendor.example"
                xlst = New ListViewItem(lst)
                objListView.Items.Add(xlst)
                lst(0) = 3 : lst(1) = "Sam Taylor" : lst(2) = "sam.taylor@vendor.example"
                xlst = New ListViewItem(lst)
                objListView.Items.Add(xlst)
                Dim ListBox1 As New ListBox

                ' The subject carries the company name exactly as typed, while the HTML body from
                ' Email_Meaasge encodes it. A new, empty ListBox is passed as the fourth argument.
                EmailRpt.sendmail(objListView, "New User (" & txtCompanyName.Text & ") has registered.", Email_Meaasge(), ListBox1)
                ProgressBar1.Value = 85

                ' Default data is inserted only after the mail call returns. An exception from
                ' sendmail skips this step and the success message.
                clsDB.Insert_Default_Data()
                ProgressBar1.Value = 100
                MsgBox("Registration Successful", MsgBoxStyle.Information)


                ' The form is hidden rather than closed before the welcome form takes over.
                ' Check_Validity runs only after the welcome form is shown.
                Me.Hide()

                frmWelcome.Show()
                frmWelcome.Check_Validity()
            End If

        Catch ex As Exception
            ' Any failure in the sequence lands here. Stages already finished, such as the server
            ' rows or the moved database file, are not undone, and the progress bar keeps the
            ' value of the last finished stage.
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    Public Sub Insert_into_t_report_header()
        Try

            ' A separate local connection built from MCP.cn(). All three inserts reuse it in
            ' order, and it is closed only after the last one succeeds.
            Dim conn As New SqlServerCe.SqlCeConnection(MCP.cn())
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.CommandText = "Insert into [t_report_header] ([hospital_name], [header_line_1], [header_line_2], [header_line_3], [header_line_4], [header_line_5]) Values (@hospital_name, @header_line_1, @header_line_2, @header_line_3, @header_line_4, @header_line_5)"
            cmd.Connection = conn
            With cmd.Parameters
                .AddWithValue("@hospital_name", txtCompanyName.Text)
                .AddWithValue("@header_line_1", "Healthy Eye for Healthy Future")
                .AddWithValue("@header_line_2", txtAddressLine1.Text)
                .AddWithValue("@header_line_3", txtAddressLine2.Text & ", " & txtCity.Text & ", " & txtState.Text)
                .AddWithValue("@header_line_4", "Mob. : " & txtContactNumber.Text & ", Email : " & txtEmail.Text)
                .AddWithValue("@header_line_5", "Website : " & txtWebsite.Text)
            End With
            ' A newly constructed connection is closed, so this check always opens it here.
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            cmd.ExecuteNonQuery()

            ' Mirrors the trial licence row sent to the server, with the same key text, validity
            ' and grace values.
            cmd = New SqlServerCe.SqlCeCommand
            cmd.CommandText = "Insert into t_license_key (pc_ref_no,company_name, licence_key,  key_validity, grace_days) Values (@pc_ref_no,@company_name, @licence_key, @key_validity, @grace_days)"
            cmd.Connection = conn
            With cmd.Parameters
                .AddWithValue("@pc_ref_no", PC_Ref_No)
                .AddWithValue("@company_name", txtCompanyName.Text)
                .AddWithValue("@licence_key", "Free Trial")
                .AddWithValue("@key_validity", 15)
                .AddWithValue("@grace_days", 0)
            End With
            cmd.ExecuteNonQuery()


            cmd = New SqlServerCe.SqlCeCommand
            ' Adds the registering contact as a mail recipient under the fixed group name Group1,
            ' using the email typed on the form.
            cmd.CommandText = "Insert into t_email_list (group_name, person_name, email_id) Values (@group_name,@person_name, @email_id )"
            cmd.Connection = conn
            With cmd.Parameters
                .AddWithValue("@group_name", "Group1")
                .AddWithValue("@person_name", txtContactPersonName.Text)
                .AddWithValue("@email_id", txtEmail.Text)
            End With
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the HTML body of the registration mail as one string: one table row per form field,
    ''' then system details. The function has no As clause, so callers receive the string typed as
    ''' Object.
    ''' </summary>
    Public Function Email_Meaasge()
        Dim sb As New System.Text.StringBuilder
        ' Every user-typed value goes through HtmlEncode so markup characters appear as text; for
        ' example, A&B Clinic becomes A&amp;B Clinic. The PC reference, version and date further
        ' down are inserted without encoding.
        sb.AppendLine("A New User ( " & System.Net.WebUtility.HtmlEncode(txtCompanyName.Text) & " ) has registered.<br/>")
        sb.AppendLine("<br/>")
        sb.AppendLine("<table style=""width: 100%;"" border=""1"">")
        sb.AppendLine("<tbody>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Hospital Name</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtCompanyName.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Business Type</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(cmbBusinessType.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Address Line 1</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtAddressLine1.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Address Line 2</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtAddressLine2.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>City</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td> " & System.Net.WebUtility.HtmlEncode(txtCity.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>State</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtState.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Country</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtCountry.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Pin Code</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtPinCode.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Website</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtWebsite.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Contact Person Name</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtContactPersonName.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Contact Person Mobile</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtContactNumber.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Contact Person Email</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtEmail.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>How come to know us</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(cmbHowComeToKnow.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Downloaded from URL</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(cmbDownloadFromUrl.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Refered By</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtMarketingPersonName.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Contact No.</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(txtMarketingContactNo.Text) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        ' A row of non-breaking spaces separates the form fields from the system details below it.
        sb.AppendLine("<td>&nbsp;</td>")
        sb.AppendLine("<td>&nbsp;</td>")
        sb.AppendLine("<td>&nbsp;</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>IP Address</td>")
        sb.AppendLine("<td>:</td>")
        ' MCP.GetExternalIp is called every time the body is built, so building the mail waits for
        ' that call to return.
        sb.AppendLine("<td>" & System.Net.WebUtility.HtmlEncode(MCP.GetExternalIp()) & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>PC Ref. No.</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & PC_Ref_No & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Setup Source</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>https://social.example/eyehospitalsoftware/</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>App Version</td>")
        sb.AppendLine("<td>:</td>")
        sb.AppendLine("<td>" & Application.ProductVersion & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("<tr>")
        sb.AppendLine("<td>Registration Date</td>")
        sb.AppendLine("<td>:</td>")
        ' This timestamp is taken when the body is built, a little after the registration_date
        ' stored on the server. Now.ToString uses the current culture's format.
        sb.AppendLine("<td>" & Now.ToString & "</td>")
        sb.AppendLine("</tr>")
        sb.AppendLine("</tbody>")
        sb.AppendLine("</table>")

        Return sb.ToString

    End Function
    '******************* Check Txt Company Name *********************
    Function Check_txtCompanyName() As Boolean
        ' Length > 0 accepts whitespace, so a field holding only spaces passes. Passing
        ' String.Empty to SetError removes any earlier mark on the field.
        If txtCompanyName.Text.Length > 0 Then
            err1.SetError(txtCompanyName, String.Empty)
            Return True
        Else
            err1.SetError(txtCompanyName, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Address Line1 *********************
    Function Check_txtAddressLine1() As Boolean
        If txtAddressLine1.Text.Length > 0 Then
            err1.SetError(txtAddressLine1, String.Empty)
            Return True
        Else
            err1.SetError(txtAddressLine1, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Address Line2 *********************
    Function Check_txtAddressLine2() As Boolean
        If txtAddressLine2.Text.Length > 0 Then
            err1.SetError(txtAddressLine2, String.Empty)
            Return True
        Else
            err1.SetError(txtAddressLine2, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt City *********************
    Function Check_txtCity() As Boolean
        If txtCity.Text.Length > 0 Then
            err1.SetError(txtCity, String.Empty)
            Return True
        Else
            err1.SetError(txtCity, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt State *********************
    Function Check_txtState() As Boolean
        If txtState.Text.Length > 0 Then
            err1.SetError(txtState, String.Empty)
            Return True
        Else
            err1.SetError(txtState, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Pin Code *********************
    Function Check_txtPinCode() As Boolean
        If txtPinCode.Text.Length > 0 Then
            err1.SetError(txtPinCode, String.Empty)
            Return True
        Else
            err1.SetError(txtPinCode, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Country *********************
    Function Check_txtCountry() As Boolean
        If txtCountry.Text.Length > 0 Then
            err1.SetError(txtCountry, String.Empty)
            Return True
        Else
            err1.SetError(txtCountry, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Contact Person Name *********************
    Function Check_txtContactPersonName() As Boolean
        If txtContactPersonName.Text.Length > 0 Then
            err1.SetError(txtContactPersonName, String.Empty)
            Return True
        Else
            err1.SetError(txtContactPersonName, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Txt Contact Number *********************
    Function Check_txtContactNumber() As Boolean
        If txtContactNumber.Text.Length > 0 Then
            err1.SetError(txtContactNumber, String.Empty)
            Return True
        Else
            err1.SetError(txtContactNumber, "This field is required.")
            Return False
        End If
    End Function
    '******************* Check Cmb How Come To Know *********************
    Function Check_cmbHowComeToKnow() As Boolean
        ' The combo's Text is tested, not its selected item. If the combo allows typing, any
        ' non-empty typed text passes.
        If cmbHowComeToKnow.Text.Length > 0 Then
            err1.SetError(cmbHowComeToKnow, String.Empty)
            Return True
        Else
            err1.SetError(cmbHowComeToKnow, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first empty field, so only that field gets a fresh mark, and later
        ' fields keep whatever mark they had. For example, with city and country both empty, only
        ' city is marked. When this first group fails, no Return runs and the function yields
        ' Boolean's default, False.
        If Check_txtCompanyName() AndAlso Check_txtAddressLine1() AndAlso Check_txtAddressLine2() AndAlso Check_txtCity() AndAlso Check_txtState() AndAlso Check_txtPinCode() AndAlso Check_txtCountry() _
        AndAlso Check_txtContactPersonName() AndAlso Check_txtContactNumber() Then
            ' How-come-to-know is checked only after all the text fields pass, so its mark appears
            ' only once they are filled.
            If Check_cmbHowComeToKnow() Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    Private Sub btnOpenWebsite_Click(sender As Object, e As EventArgs) Handles btnOpenWebsite.Click
        ' StartsWith is case-sensitive here, so text beginning with HTTP in capitals is not
        ' opened. Text beginning with http, including https, is handed to the shell, which opens
        ' it with the default handler.
        If cmbDownloadFromUrl.Text.StartsWith("http") Then
            System.Diagnostics.Process.Start(cmbDownloadFromUrl.Text)
        End If
    End Sub
End Class
