Imports System.Data.SqlServerCe
Public Class frmDashboard_01
    ''' <summary>
    ''' One connection object serves every query on this form; it is passed to the MCP_CE helpers
    ''' rather than opened here.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    Dim txtCondition As New TextBox
    ''' <summary>
    ''' Off-screen list that holds the recipients of the chosen email group; Refresh_Email_List
    ''' refills it just before each send.
    ''' </summary>
    Dim lvEmail_List As New ListView
    Dim LstAttachments As New ListBox
    ''' <summary>
    ''' Holds one table per dashboard panel, copied from the list views by Prepare_DS; it is the
    ''' only source of the mailed report body.
    ''' </summary>
    Dim ds As New DataSet
    Dim cond_t_patient, cond_t_balance, cond_t_ot, cond_t_attandance As String
    ''' <summary>
    ''' Sets the title labels and loads the email groups, then selects the first group so a send has
    ''' a group even if the user never opens the combo; any failure is shown in a message box rather
    ''' than stopping the form.
    ''' </summary>
    Private Sub frmDashboard_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblDashboardHeader.Text = PC.Hospital_Name + " - Report"
            lblHospitalName.Text = PC.Hospital_Name
            MCP_CE.Fill_Combo_Single_Item(cmbEmailGroup, "group_name", "m_email_group", "", Connnayan_hospital)
            If cmbEmailGroup.Items.Count > 0 Then cmbEmailGroup.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Sub Today_Status()
        ' The "D" format gives the long date of the current culture; the range form is used only
        ' when the To controls are shown, the same test WC_Date uses.
        UcPanel1.Heading = "Report For : " + dtpForDate.Value.ToString("D")
        If lblTo.Visible = True Then
            UcPanel1.Heading = "Report For : " + dtpForDate.Value.ToString("D") + " To " + dtpToDate.Value.ToString("D")
        End If
        Dim dt As New DataTable
        ' Two filters go in, enquiry date first and payment date second, because the status query
        ' reads from tables dated by different columns.
        dt = clsDashBoard.Today_Status(WC_Date("a.enquiry_date"), WC_Date("a.payment_date"))
        MCP.DT_To_ListView(dt, UcPanel1.lv)
        ' The widths assume the query returns at least two columns; fewer would make Columns(1)
        ' throw.
        With UcPanel1.lv
            .Columns(0).Width = 300
            .Columns(1).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' Appends one two-column row, topic first and value second, to any list view; being Shared it
    ''' needs no form instance.
    ''' </summary>
    Shared Sub Add_Details(ByVal lv As ListView, ByVal Topic_Name As String, ByVal Value As String)
        Dim lsv(1) As String
        lsv(0) = Topic_Name
        lsv(1) = Value
        Dim lvi As New ListViewItem(lsv)
        lv.Items.Add(lvi)
    End Sub
    Private Sub btnDoctorWise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoctorWise.Click
        ' Clear must run before the Count_Records calls, since those add columns rather than
        ' replace them.
        Clear()
        ' Panels 4 to 6 are blanked before their Count_Records calls set new headings.
        UcPanel4.Heading = ""
        UcPanel5.Heading = ""
        UcPanel6.Heading = ""

        ' Here the payment date filter goes first and the enquiry date filter second, the reverse
        ' order of Today_Status.
        Patient_Wise_Bussiness()
        Step_2_Optometrist(UcPanel2)
        Count_Records(UcPanel3, "Step III - Doctor", STRSQL.t_dchamber(WC_Date("a.exm_date")), "Doctor Name")

        Count_Records(UcPanel4, "Step IV - OT Counselling", STRSQL.t_otcounselling(WC_Date("a.counselling_date")), "Counsellor Name")
        Count_Records(UcPanel5, "Step V - Optical", STRSQL.t_optical(WC_Date("a.opt_date")), "Optical Person")
        Count_Records(UcPanel6, "Step VII - OT Discharge", STRSQL.t_ot(WC_Date("a.ot_date")), "Doctor Name")
        ' Runs last so the mail snapshot is taken after all six panels are filled.
        Prepare_DS()
    End Sub
    ''' <summary>
    ''' lblTo.Visible is the mode flag: hidden means one day, shown means a range. A single day is
    ''' matched as text in style 106 ("dd mon yyyy"), so the .NET format here has to produce the
    ''' same text. A range uses style 126 cut to yyyy-mm-dd, which sorts like a date. For the 1st to
    ''' the 5th of a month the filter reads between 'yyyy-MM-01' and 'yyyy-MM-05', with both ends
    ''' included.
    ''' </summary>
    Function WC_Date(ByVal Date_Field As String) As String
        Dim status As Boolean
        status = True
        If lblTo.Visible = False Then
            Return " where CONVERT(nvarchar(15), " + Date_Field + ", 106)  = '" + dtpForDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'"
        ElseIf lblTo.Visible = status Then
            Return " where CONVERT(nvarchar(10), " + Date_Field + ", 126) between '" + dtpForDate.Value.ToString("yyyy-MM-dd") + "' and '" + dtpToDate.Value.ToString("yyyy-MM-dd") + "'"
        Else
            Return Nothing
        End If
    End Function
    Sub Patient_Wise_Bussiness()
        UcPanel1.Heading = "Patient Wise Total Business Report"
        Dim dt As New DataTable
        dt = clsDashBoard.Patient_Wise_Bussiness(WC_Date("a.payment_date"), WC_Date("a.enquiry_date"))
        MCP.DT_To_ListView(dt, UcPanel1.lv)
        With UcPanel1.lv
            .Columns(0).Width = 5
            .Columns(1).Width = 10
            .Columns(2).Width = 80
            .Columns(3).Width = 80
            .Columns(4).Width = 40
            .Columns(5).Width = 80
            .Columns(6).Width = 80
            .Columns(7).Width = 80
            .Columns(8).Width = 40
            .Columns(9).Width = 80
            .Columns(10).Width = 80
        End With
    End Sub
    ''' <summary>
    ''' Same grouping as Count_Records, but fixed to the "Optomiest Name" column of the optometrist
    ''' query and always headed Step II.
    ''' </summary>
    Sub Step_2_Optometrist(ByVal UC_Panel As ucPanel)
        UC_Panel.Heading = "Step II - Optometrist"
        Dim dt_Optometrist As New DataTable
        Dim cond As String = WC_Date("a.optom_date")
        dt_Optometrist = MCP_CE.GetDataTable(STRSQL.t_optom_1(cond), Connnayan_hospital)
        UC_Panel.lv.Columns.Add("Optomiest Name", 200)
        UC_Panel.lv.Columns.Add("No. of Patients", 140)
        Dim dv As DataView = dt_Optometrist.DefaultView
        ' ToTable with True keeps only distinct names, one row per optometrist.
        Dim dt_Temp As DataTable = dv.ToTable(True, "Optomiest Name")

        For i As Integer = 0 To dt_Temp.Rows.Count - 1
            ' Equals also matches DBNull to DBNull, so rows without a name are counted together
            ' under a blank entry.
            Dim cnt As Integer = (From r As DataRow In dt_Optometrist Where r("Optomiest Name").Equals(dt_Temp.Rows(i)(0)) Select r).ToList.Count
            Dim lsv(1) As String
            lsv(0) = dt_Temp.Rows(i)(0).ToString
            lsv(1) = cnt
            Dim lvi As New ListViewItem(lsv)
            UC_Panel.lv.Items.Add(lvi)
        Next
    End Sub
    ''' <summary>
    ''' Builds one row per distinct value of Doctor_Field_Name, with the number of query rows
    ''' holding it; rows A, A, B give A 2 and B 1, and rows without a value count under a blank
    ''' name. Columns are added, not replaced, so Clear must run first.
    ''' </summary>
    Sub Count_Records(ByVal UC_Panel As ucPanel, ByVal Heading As String, ByVal SQL As String, ByVal Doctor_Field_Name As String)
        UC_Panel.Heading = Heading
        Dim dt As New DataTable
        dt = MCP_CE.GetDataTable(SQL, Connnayan_hospital)
        UC_Panel.lv.Columns.Add(Doctor_Field_Name, 200)
        UC_Panel.lv.Columns.Add("No. of Patients", 140)
        Dim dv As DataView = dt.DefaultView
        ' Distinct values of the chosen column; each one becomes a row of the panel.
        Dim dt_Temp As DataTable = dv.ToTable(True, Doctor_Field_Name)

        For i As Integer = 0 To dt_Temp.Rows.Count - 1
            ' Each distinct value rescans the whole result, so the cost grows with distinct values
            ' times rows.
            Dim count As Integer = (From r As DataRow In dt Where r(Doctor_Field_Name).Equals(dt_Temp.Rows(i)(0)) Select r).ToList.Count
            Dim lsv(1) As String
            lsv(0) = dt_Temp.Rows(i)(0).ToString
            lsv(1) = count
            Dim lvi As New ListViewItem(lsv)
            UC_Panel.lv.Items.Add(lvi)
        Next
    End Sub
    ''' <summary>
    ''' Groups like Count_Records but adds up Value_Field_Name per group; rows (Lens, 100), (Lens,
    ''' 50), (Frame, 200) give Lens 150 and Frame 200. The value column must hold non-null Int32
    ''' values, or Field(Of Int32) throws.
    ''' </summary>
    Sub Sum_Records(ByVal UC_Panel As ucPanel, ByVal Heading As String, ByVal SQL As String, ByVal Field_Name As String, ByVal Value_Field_Name As String)
        UC_Panel.Heading = Heading
        Dim dt As New DataTable
        dt = MCP_CE.GetDataTable(SQL, Connnayan_hospital)
        UC_Panel.lv.Columns.Add(Field_Name, 200)
        UC_Panel.lv.Columns.Add("Total Sale", 140)
        Dim dv As DataView = dt.DefaultView

        Dim dt_Temp As DataTable = dv.ToTable(True, Field_Name)

        For i As Integer = 0 To dt_Temp.Rows.Count - 1
            Dim count As Integer = (From r As DataRow In dt Where r(Field_Name).Equals(dt_Temp.Rows(i)(0)) Select r.Field(Of Int32)(Value_Field_Name)).Sum
            Dim lsv(1) As String
            lsv(0) = dt_Temp.Rows(i)(0).ToString
            ' The Integer total becomes text through implicit conversion, since list view cells
            ' are strings.
            lsv(1) = count
            Dim lvi As New ListViewItem(lsv)
            UC_Panel.lv.Items.Add(lvi)
        Next
    End Sub
    ''' <summary>
    ''' Groups rows three levels deep, by Field_Name, then by the first name in And_Operator_Fields,
    ''' then by the second, and writes one row per group with summed Quantity and Value_Field_Name.
    ''' And_Operator_Fields must name at least two columns, since ar(0) and ar(1) are read. Errors
    ''' are caught and shown with their full text.
    ''' </summary>
    Sub Sum_Records_And_Operators(ByVal UC_Panel As ucPanel, ByVal Heading As String, ByVal SQL As String, ByVal Field_Name As String, ByVal And_Operator_Fields As String, ByVal Value_Field_Name As String)
        Try
            UC_Panel.Heading = Heading
            'Split Operator String
            Dim ar() As String = And_Operator_Fields.Split(",")
            Dim Size As Integer = ar.Length
            Dim dt As New DataTable
            Dim dtf As New DataTable
            'get datatable from SQL
            dt = MCP_CE.GetDataTable(SQL, Connnayan_hospital)
            UC_Panel.lv.Columns.Add(Field_Name, 200)
            'Create  Columns
            For i As Integer = 0 To ar.Length - 1
                UC_Panel.lv.Columns.Add(ar(i), 80)
            Next
            UC_Panel.lv.Columns.Add("Total Sale", 140)


            'Create Datatable for report data
            With dtf.Columns
                ' The report table has fixed columns; Rate, Quantity and Total Sale are Int32, so
                ' the string values added below are converted back on insert.
                .Add(New DataColumn() With {.ColumnName = "Date", .DataType = GetType(String)})
                .Add(New DataColumn() With {.ColumnName = "Item Type", .DataType = GetType(String)})
                .Add(New DataColumn() With {.ColumnName = "Particular", .DataType = GetType(String)})
                .Add(New DataColumn() With {.ColumnName = "Rate", .DataType = GetType(Int32)})
                .Add(New DataColumn() With {.ColumnName = "Quantity", .DataType = GetType(Int32)})
                .Add(New DataColumn() With {.ColumnName = "Total Sale", .DataType = GetType(Int32)})
            End With

            Dim dv As DataView = dt.DefaultView

            Dim dt_Temp As DataTable = dv.ToTable(True, Field_Name)

            For i As Integer = 0 To dt_Temp.Rows.Count - 1
                ' Quotes in the group value are doubled so the Select filter stays a valid string
                ' literal.
                Dim dt_First As DataTable = (dt.Select("[" & Field_Name & "] = '" & dt_Temp.Rows(i)(0).ToString.Replace("'", "''") & "'")).CopyToDataTable
                ' Each pass over dt_First's rows repeats the same inner grouping, so each group
                ' row is added once per row; the Distinct step after the loops folds those copies
                ' into one.
                For I_F As Integer = 0 To dt_First.Rows.Count - 1
                    Dim dt_First_Value As DataView = dt_First.DefaultView
                    Dim dt_First_Temp As DataTable = dt_First_Value.ToTable(True, ar(0))

                    For If_Count As Integer = 0 To dt_First_Temp.Rows.Count - 1
                        ' Second level: rows of the current Field_Name value that share one value
                        ' of ar(0).
                        Dim dt_Second As DataTable = (dt_First.Select("[" & ar(0) & "] = '" & dt_First_Temp.Rows(If_Count)(0).ToString.Replace("'", "''") & "'")).CopyToDataTable

                        For I_S As Integer = 0 To dt_Second.Rows.Count - 1
                            Dim dt_Second_Value As DataView = dt_Second.DefaultView
                            Dim dt_Second_Temp As DataTable = dt_Second_Value.ToTable(True, ar(1))

                            For is_count As Integer = 0 To dt_Second_Temp.Rows.Count - 1
                                ' The third level compares ar(1) without quotes, so that column is
                                ' matched as a number, as with Rate.
                                Dim dt_Third As DataTable = (dt_Second.Select("" & ar(1) & " = " & dt_Second_Temp.Rows(is_count)(0) & "")).CopyToDataTable

                                ' For a Rate of 100 with bill lines of Quantity 1 and 2 and Amount
                                ' 100 and 200, this gives Quantity 3 and the next line gives Total
                                ' Sale 300.
                                Dim Quantity_Sold As Integer = (From r As DataRow In dt_Third.AsEnumerable Select r.Field(Of Int32)("Quantity")).Sum
                                Dim Total_Sale As Integer = (From r As DataRow In dt_Third.AsEnumerable Select r).Sum(Function(r) r.Field(Of Int32)(Value_Field_Name))


                                ' The Date cell is the Bill Date of the first row of dt_Second, so
                                ' a group spanning several bills shows one of their dates.
                                Dim drf_temp() As String = {dt_Second.Rows(0)("Bill Date"), dt_Temp.Rows(i)(0), dt_First_Temp.Rows(If_Count)(0), dt_Second_Temp.Rows(is_count)(0), Quantity_Sold, Total_Sale}

                                dtf.Rows.Add(drf_temp)
                            Next
                        Next

                    Next
                Next

            Next
            Dim dtf_Distinct As New DataTable
            ' CopyToDataTable throws on no rows, so a period without bills keeps the empty dtf.
            dtf_Distinct = If(dtf.Rows.Count = 0, dtf, dtf.AsEnumerable().Distinct(DataRowComparer.Default).CopyToDataTable())

            Dim view As DataView
            view = New DataView(dtf_Distinct)


            ' Date is a String column, so rows sort by the text of the date, then by item type,
            ' particular and rate.
            view.Sort = "[Date],[Item Type],[Particular],[Rate]"
            MCP.DT_To_ListView(view.ToTable(), UC_Panel.lv)

        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Sub Remove_Duplicates(ByVal UC_Panel As ucPanel)
        Dim mylist = From item As ListViewItem In UC_Panel.lv.Items Select item.Text Distinct
        For i As Integer = 0 To mylist.ToList.Count - 1
        Next
    End Sub
    ''' <summary>
    ''' Counts OT rows per doctor name from the OT query for the chosen period.
    ''' </summary>
    Sub Doctor_Wise_OT_Report(ByVal UC_Panel As ucPanel)
        UC_Panel.Heading = "Doctor Wise Total OT Report"
        Dim cond As String = WC_Date("a.ot_date")
        Dim dt_OT As New DataTable
        dt_OT = MCP_CE.GetDataTable(STRSQL.t_ot(cond), Connnayan_hospital)
        UC_Panel.lv.Columns.Add("Doctor Name", 200)
        UC_Panel.lv.Columns.Add("No. of OT", 140)
        Dim dv As DataView = dt_OT.DefaultView
        Dim dt_Temp As DataTable = dv.ToTable(True, "Doctor Name")

        For i As Integer = 0 To dt_Temp.Rows.Count - 1
            ' Names of four characters or fewer are also left out by this test.
            If dt_Temp.Rows(i)(0).ToString.Length > 4 Then 'condition to remove blank or null from list
                ' Field(Of String) gives Nothing for a null name, so the comparison is by text.
                Dim cnt As Integer = (From r As DataRow In dt_OT Where r.Field(Of String)("Doctor Name") = dt_Temp.Rows(i)(0) Select r).ToList.Count
                Dim lsv(1) As String
                lsv(0) = dt_Temp.Rows(i)(0)
                lsv(1) = cnt
                Dim lvi As New ListViewItem(lsv)
                UC_Panel.lv.Items.Add(lvi)
            End If
        Next
    End Sub
    Private Sub btnSalesPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesPerson.Click
        Clear()
        UcPanel1.Heading = ""
        UcPanel2.Heading = ""
        UcPanel3.Heading = ""
        UcPanel4.Heading = ""
        UcPanel5.Heading = ""
        UcPanel6.Heading = ""
        Count_Records(UcPanel1, "Step I - Reception : Reffered By", STRSQL.t_patient(WC_Date("a.enquiry_date")), "Refered By")
        Count_Records(UcPanel2, "Step I - Reception : Receptionist", STRSQL.t_patient(WC_Date("a.enquiry_date")), "Receptionist")
        Count_Records(UcPanel3, "Step I - Reception : Sales Executive", STRSQL.t_patient(WC_Date("a.enquiry_date")), "Sales Executive")
        Count_Records(UcPanel4, "Step I - Reception : Reffered For", STRSQL.t_patient(WC_Date("a.enquiry_date")), "For")
        Count_Records(UcPanel5, "Step I - Reception : Area / Locality", STRSQL.t_patient(WC_Date("a.enquiry_date")), "Area / Locality")
        Count_Records(UcPanel6, "Step I - Reception : Occupation", STRSQL.t_patient(WC_Date("a.enquiry_date")), "Occupation")
        Prepare_DS()
    End Sub
    ''' <summary>
    ''' Empties both rows and columns of all six panels; headings are left for the callers to reset
    ''' or overwrite.
    ''' </summary>
    Sub Clear()
        UcPanel1.lv.Items.Clear()
        UcPanel1.lv.Columns.Clear()
        UcPanel2.lv.Items.Clear()
        UcPanel2.lv.Columns.Clear()
        UcPanel3.lv.Items.Clear()
        UcPanel3.lv.Columns.Clear()
        UcPanel4.lv.Items.Clear()
        UcPanel4.lv.Columns.Clear()
        UcPanel5.lv.Items.Clear()
        UcPanel5.lv.Columns.Clear()
        UcPanel6.lv.Items.Clear()
        UcPanel6.lv.Columns.Clear()
    End Sub
    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
        Clear()
        ' With no period chosen, index 1 is selected; this raises SelectedIndexChanged, which sets
        ' the dates before the reports below read them.
        If cmbReportFor.SelectedIndex = -1 Then cmbReportFor.SelectedIndex = 1
        ' Each report sets its own panel heading, so panels 1 to 6 are all covered without
        ' blanking them first.
        Today_Status()
        Sales_Report()
        Package_Wise_Sales_Report(UcPanel3)
        Due_Status_Report(UcPanel4)
        Patient_Status_Report()
        Employees_Attendance_Report()

        Prepare_DS()
    End Sub
    Sub Employees_Attendance_Report()
        UcPanel6.Heading = "Employees Attendance Report"
        Dim dt As New DataTable
        dt = clsDashBoard.Employees_Attendance_Report(WC_Date("a.attendance_date"))
        MCP.DT_To_ListView(dt, UcPanel6.lv)
        With UcPanel6.lv
            .Columns(0).Width = 40
            .Columns(1).Width = 80
            .Columns(2).Width = 80
            .Columns(3).Width = 80
            .Columns(4).Width = 40
            .Columns(5).Width = 80
            .Columns(6).Width = 80
        End With
    End Sub
    ''' <summary>
    ''' Tables are keyed by panel heading. Tables of an earlier page are cleared first, so Send mails
    ''' only the page shown and no heading is added twice, which would throw.
    ''' </summary>
    Sub Prepare_DS()
        ds.Tables.Clear()
        ds.Tables.Add(Create_DT(UcPanel1))
        ds.Tables.Add(Create_DT(UcPanel2))
        ds.Tables.Add(Create_DT(UcPanel3))
        ds.Tables.Add(Create_DT(UcPanel4))
        ds.Tables.Add(Create_DT(UcPanel5))
        ds.Tables.Add(Create_DT(UcPanel6))
    End Sub
    ''' <summary>
    ''' Copies one panel into a table named by its heading; a panel without items gives a table with
    ''' neither columns nor rows, which Create_Table then skips.
    ''' </summary>
    Function Create_DT(ByVal uc_panel_name As ucPanel) As DataTable
        Dim dt As New DataTable
        dt.TableName = uc_panel_name.Heading
        If uc_panel_name.lv.Items.Count > 0 Then
            For i As Integer = 0 To uc_panel_name.lv.Columns.Count - 1
                dt.Columns.Add(uc_panel_name.lv.Columns(i).Text)
            Next
            For i As Integer = 0 To uc_panel_name.lv.Items.Count - 1
                Dim dr As DataRow = dt.NewRow
                For dc As Integer = 0 To uc_panel_name.lv.Columns.Count - 1
                    ' Each item must carry as many subitems as the list view has columns, or
                    ' SubItems(dc) throws.
                    dr(dc) = uc_panel_name.lv.Items(i).SubItems(dc).Text
                Next
                dt.Rows.Add(dr)
            Next
        End If

        Return dt
    End Function
    Sub Patient_Status_Report()
        UcPanel5.Heading = "Department Wise Patient Status"
        Dim dt As New DataTable
        dt = clsDashBoard.Patient_Status_Report(WC_Date("a.enquiry_date"))
        MCP.DT_To_ListView(dt, UcPanel5.lv)
        With UcPanel5.lv
            .Columns(0).Width = 250
            .Columns(1).Width = 160
        End With
    End Sub
    ''' <summary>
    ''' Takes its panel as a parameter; the payment date filter picks the period.
    ''' </summary>
    Sub Due_Status_Report(ByVal UC_Panel As ucPanel)
        UC_Panel.Heading = "Due / Advance Status Report"
        Dim dt As New DataTable
        dt = clsDashBoard.Due_Status_Report(WC_Date("a.payment_date"))
        MCP.DT_To_ListView(dt, UC_Panel.lv)
        With UC_Panel.lv
            .Columns(0).Width = 90
            .Columns(1).Width = 80
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
        End With
    End Sub
    Sub Sales_Report()
        UcPanel2.Heading = "Payment Collection Details"
        Dim dt As New DataTable
        dt = clsDashBoard.Sales_Report(WC_Date("a.payment_date"))
        MCP.DT_To_ListView(dt, UcPanel2.lv)
        With UcPanel2.lv
            .Columns(0).Width = 200
            .Columns(1).Width = 150
        End With
    End Sub
    Sub Package_Wise_Sales_Report(ByVal UC_Panel As ucPanel)
        UC_Panel.Heading = "Package Wise Sales Report"
        Dim dt As New DataTable
        dt = clsDashBoard.Package_Wise_Sales_Report(WC_Date("a.enquiry_date"))
        MCP.DT_To_ListView(dt, UC_Panel.lv)
    End Sub
    ''' <summary>
    ''' Every choice first falls back to single-day mode and drops the mail snapshot, so a report
    ''' for an earlier period cannot be sent after the period changes.
    ''' </summary>
    Private Sub cmbReportFor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReportFor.SelectedIndexChanged
        lblTo.Visible = False
        dtpToDate.Visible = False
        ds.Tables.Clear()
        Select Case cmbReportFor.Text
            Case ""
            Case "Today"
                ' The date is set through its text form; setting Value raises
                ' dtpForDate_ValueChanged when the date changes.
                dtpForDate.Value = Now.ToString
            Case "Yesterday"
                ' With the combo still reading Yesterday, ValueChanged sees a date other than
                ' today and switches the combo text to Selected Date.
                dtpForDate.Value = Now.AddDays(-1).ToString
            Case "This Month"
                lblTo.Visible = True
                dtpToDate.Visible = True
                ' The start date is set while the text still reads This Month, which ValueChanged
                ' ignores, so the text is not switched to Selected Date.
                dtpForDate.Value = MCP.FirstDayOfMonth(Now)
                dtpToDate.Value = Now.ToString
                ' From here on the period behaves as a custom range, keeping both date pickers
                ' active.
                cmbReportFor.Text = "Custom Range"
            Case "Selected Date"
            Case "Custom Range"
                lblTo.Visible = True
                dtpToDate.Visible = True
        End Select
    End Sub
    Private Sub btnSendEmailReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmailReport.Click
        ' Recipients are reloaded each time so group edits made elsewhere take effect.
        Refresh_Email_List()
        If lvEmail_List.Items.Count > 0 Then
            ' The subject follows the same single-day or range rule as the panel heading in
            ' Today_Status.
            Dim Mail_Subject As String = "Report For : " + dtpForDate.Value.ToString("D")
            If lblTo.Visible = True Then
                Mail_Subject = "Report For : " + dtpForDate.Value.ToString("D") + " To " + dtpToDate.Value.ToString("D")
            End If
            ' Create_Table reads ds as last built by Prepare_DS; after a period change ds is empty
            ' until a page button is pressed again.
            EmailRpt.sendmail(lvEmail_List, Mail_Subject, Create_Table, LstAttachments)
        End If
    End Sub
    ''' <summary>
    ''' Builds one HTML table per non-empty dataset table, with the panel heading as a legend,
    ''' column names as the header row and cell values written as they are; the result is the mail
    ''' body.
    ''' </summary>
    Function Create_Table() As String
        Dim sb As New System.Text.StringBuilder

        For i As Integer = 0 To ds.Tables.Count - 1
            If ds.Tables(i).Rows.Count > 0 Then
                sb.AppendLine("<legend>" + ds.Tables(i).TableName + "</legend>")
                sb.AppendLine("<table style=""background-color: #eeeeee; width: 100%; margin-left: auto; margin-right: auto;"" border=""1"">")
                sb.AppendLine("  <thead>")
                sb.AppendLine("    <tr style=""background-color: #0080ff; height: 30px; color: #fdfdff; text-align: center;"">")
                For ii As Integer = 0 To ds.Tables(i).Columns.Count - 1
                    sb.AppendLine("      <th>" + ds.Tables(i).Columns(ii).ColumnName + "</th>")
                Next
                sb.AppendLine("    </tr>")
                sb.AppendLine("  </thead>")
                sb.AppendLine("<tbody>")
                For j As Integer = 0 To ds.Tables(i).Rows.Count - 1
                    sb.AppendLine("<tr style="" height: 21px; text-align: center;"">")
                    For jj As Integer = 0 To ds.Tables(i).Columns.Count - 1
                        ' A null cell concatenates as empty text.
                        sb.AppendLine("<td style=""height: 30px;"">" & ds.Tables(i).Rows(j)(jj) & "</td>")
                    Next
                    sb.AppendLine("</tr>")
                Next
                sb.AppendLine("</tbody>")
                sb.AppendLine("</table>")
                sb.AppendLine("<br/>")
            End If
        Next
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Loads the group's addresses; quotes in the group name are doubled so the filter string stays
    ''' valid.
    ''' </summary>
    Sub Refresh_Email_List()
        Dim dt As New DataTable
        dt = MCP_CE.GetDataTable(STRSQL.t_email_list(" where a.group_name = '" + cmbEmailGroup.Text.Replace("'", "''") + "'"), Connnayan_hospital)
        lvEmail_List.Items.Clear()
        ' Reusing lsv across rows works because each ListViewItem builds its own subitems from the
        ' array at construction.
        Dim lsv(2) As String
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Result columns 1 to 3 become the three cells of each recipient row; column 0 is not
            ' used.
            lsv(0) = CStr(dt.Rows(i)(1))
            lsv(1) = CStr(dt.Rows(i)(2))
            lsv(2) = CStr(dt.Rows(i)(3))
            Dim lvi As ListViewItem
            lvi = New ListViewItem(lsv)
            lvEmail_List.Items.Add(lvi)
        Next
    End Sub
    ''' <summary>
    ''' Any date change drops the mail snapshot; in single-day modes, a date other than today,
    ''' compared by date only through the "D" format, turns the period into Selected Date.
    ''' </summary>
    Private Sub dtpForDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpForDate.ValueChanged
        ds.Tables.Clear()
        Select Case cmbReportFor.Text
            Case "Custom Range"
            Case "This Month"

            Case Else
                If dtpForDate.Value.ToString("D") <> Now.ToString("D") Then
                    cmbReportFor.Text = "Selected Date"
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Both panels use the same billing query over bill_date; the first sums Amount per item type,
    ''' the second splits each type by Particular and then by Rate.
    ''' </summary>
    Private Sub btnReportPageIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportPageIV.Click
        Clear()
        UcPanel1.Heading = ""
        UcPanel2.Heading = ""
        UcPanel3.Heading = ""
        UcPanel4.Heading = ""
        UcPanel5.Heading = ""
        UcPanel6.Heading = ""
        Sum_Records(UcPanel1, "Category Wise Sales Report", STRSQL.t_billing_items(WC_Date("a.bill_date")), "Item Type", "Amount")
        ' "Particular,Rate" becomes ar(0) = Particular and ar(1) = Rate in
        ' Sum_Records_And_Operators.
        Sum_Records_And_Operators(UcPanel2, "Item Wise Sales Report", STRSQL.t_billing_items(WC_Date("a.bill_date")), _
        "Item Type", "Particular,Rate", "Amount")
        ' Taken after both panels are filled, so the mail shows this page.
        Prepare_DS()
    End Sub
End Class
