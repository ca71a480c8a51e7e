''' <summary>
''' Builds the DataTables behind the dashboard and its reports from the patient, balance and
''' attendance queries that STRSQL produces and MCP_CE.GetDataTable runs over one shared SQL Server
''' CE connection. Each report function takes a caller-built SQL condition string, loads the raw
''' rows, and then groups them in memory, using DefaultView.ToTable(True, column) to get the
''' distinct keys and Select or LINQ over the rows for each key. Balance-based figures take one
''' representative row per invoice: the row sorted first when that invoice's rows are ordered
''' descending on the table's first column. Every result table is created fresh on each call and
''' filled with string arrays, so the DataTable converts values into the Integer columns. The
''' connection and Dt are shared members, so calls from several threads at once would share them.
''' </summary>
Public Class clsDashBoard
    ''' <summary>
    ''' Shared working table that Today_Status overwrites on each call; no other method reads it.
    ''' </summary>
    Shared Dt As New DataTable
    ''' <summary>
    ''' Created once from MCP.cn when the class is first used, and passed to every query in this
    ''' class.
    ''' </summary>
    Shared Connnayan_hospital As New SqlServerCe.SqlCeConnection(MCP.cn)
    ''' <summary>
    ''' Fills a two-column result row from two strings. Integer columns, such as Total Collection in
    ''' Sales_Report, get the value converted by the DataTable, so Value must be numeric text for
    ''' those tables.
    ''' </summary>
    Public Shared Sub Add_Details(ByVal DTResult As DataTable, ByVal Topic_Name As String, ByVal Value As String)
        Dim row1() As String = {Topic_Name, Value}
        DTResult.Rows.Add(row1)
    End Sub
    ''' <summary>
    ''' The two conditions are kept apart because the patient and balance queries filter on their
    ''' own date columns.
    ''' </summary>
    Public Shared Function Today_Status(ByVal StrDateCondition As String, ByVal StrPayment_DateCondition As String) As DataTable
        Dim Advance As Integer
        Dim DTInvoice As DataTable
        Dim DTResult As New DataTable
        Dim Due, TotalCollection, TotalPatient As Integer
        Dim TotalDue, TotalSales As Integer
        Dim Rows() As DataRow
        Dim i As Integer
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Report", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Status", .DataType = GetType(String)})
        Dt = MCP_CE.GetDataTable(STRSQL.t_patient(StrDateCondition), Connnayan_hospital)
        ' Every row counts as one registration, so the count follows whatever StrDateCondition
        ' lets through.
        TotalPatient = Dt.Rows.Count
        Add_Details(DTResult, "Total Patient Registration", TotalPatient)
        Dt = MCP_CE.GetDataTable(STRSQL.t_balance(StrPayment_DateCondition), Connnayan_hospital)
        ' Distinct invoice numbers, so each invoice adds to sales and due only once, however many
        ' payment rows it has.
        DTInvoice = Dt.DefaultView.ToTable(True, "Invoice No")
        For i = 0 To DTInvoice.Rows.Count - 1
            ' Sorting descending on the first column puts the row with the largest first-column
            ' value at index 0, and only that row's Bill Amount, Due and Advance are used for the
            ' invoice.
            Rows = Dt.Select("`Invoice No` = '" & DTInvoice.Rows(i)(0) & "'", Dt.Columns(0).ColumnName & " desc")
            TotalSales = TotalSales + Val(Rows(0)("Bill Amount"))
            Due = Val(Rows(0)("Due"))
            Advance = Val(Rows(0)("Advance"))
            ' Advance lowers the total, so a Due of 500 adds 500 while an Advance of 200 subtracts
            ' 200, and the two together give a net 300.
            TotalDue = TotalDue + (Due - Advance)
        Next
        ' Collection sums Credit Amount over all returned rows, not just one per invoice. Field(Of
        ' Integer) needs the column to be a non-null integer in every row.
        TotalCollection = Dt.AsEnumerable().Sum(Function(r) r.Field(Of Integer)("Credit Amount"))
        Add_Details(DTResult, "Total Sales", TotalSales)
        Add_Details(DTResult, "Total Collection", TotalCollection)
        Add_Details(DTResult, "Total Due", TotalDue)
        Return DTResult
    End Function

    ''' <summary>
    ''' Returns one row per distinct payment mode, holding the sum of Credit Amount for the rows
    ''' with that mode.
    ''' </summary>
    Public Shared Function Sales_Report(ByVal StrDateCondition As String) As DataTable
        Dim DTPaymentMode, DTBalance As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Payment Collection Details"
        Dim Total As Integer
        Dim i As Integer
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Payment Mode", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Total Collection", .DataType = GetType(Integer)})
        DTBalance = New DataTable
        DTBalance = MCP_CE.GetDataTable(STRSQL.t_balance(StrDateCondition), Connnayan_hospital)
        DTPaymentMode = DTBalance.DefaultView.ToTable(True, "Payment Mode")
        Total = 0
        For i = 0 To DTPaymentMode.Rows.Count - 1
            Dim PaymentMode As String
            PaymentMode = DTPaymentMode.Rows(i)(0)
            ' Adds up only the rows whose Payment Mode equals this mode. For example, credits of
            ' 300 and 200 under one mode give 500.
            Total = DTBalance.AsEnumerable().Where(Function(r) r.Field(Of String)("Payment Mode") = PaymentMode).Sum(Function(r) r.Field(Of Integer)("Credit Amount"))
            Add_Details(DTResult, PaymentMode, Total)
        Next
        Return DTResult
    End Function
    ''' <summary>
    ''' Returns one row for each package and price pair found among the patients, with the number of
    ''' patients and the price times that count.
    ''' </summary>
    Public Shared Function Package_Wise_Sales_Report(ByVal StrDateCondition As String) As DataTable
        Dim DTPackage As DataTable
        Dim DTPatient As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Package Wise Sales Report"
        Dim SaleCount, TotalSales As Integer
        Dim DTPackageRows As DataTable
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Package Name", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Price", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "No. of Sale", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Total Sales", .DataType = GetType(Integer)})
        DTPatient = New DataTable
        DTPatient = MCP_CE.GetDataTable(STRSQL.t_patient(StrDateCondition), Connnayan_hospital)
        DTPackage = DTPatient.DefaultView.ToTable(True, "Package Name")
        For i As Integer = 0 To DTPackage.Rows.Count - 1
            Dim DTPrice As DataTable
            ' Gathers this package's rows so its distinct prices can be listed. A package whose
            ' price changed gives one output row per price.
            DTPackageRows = DTPatient.AsEnumerable().Where(Function(row) row.Field(Of String)("Package Name") = DTPackage.Rows(i)(0)).CopyToDataTable()
            DTPrice = DTPackageRows.DefaultView.ToTable(True, "Price")
            For j As Integer = 0 To DTPrice.Rows.Count - 1
                ' Price is compared as a string, so it must match the distinct value exactly. For
                ' example, three patients at price "1500" give SaleCount 3 and TotalSales 4500.
                SaleCount = DTPatient.AsEnumerable().Where(Function(r) r.Field(Of String)("Package Name") = DTPackage.Rows(i)(0) And r.Field(Of String)("Price") = DTPrice.Rows(j)(0)).Count()
                TotalSales = SaleCount * Convert.ToInt32(DTPrice.Rows(j)(0))
                DTResult.Rows.Add(New String() {DTPackage.Rows(i)(0), DTPrice.Rows(j)(0), SaleCount, TotalSales})
            Next
        Next
        Return DTResult
    End Function

    ''' <summary>
    ''' Lists invoices whose chosen row has a non-zero Balance, for patients that appear in the
    ''' date-filtered balance rows.
    ''' </summary>
    Public Shared Function Due_Status_Report(ByVal StrDateCondition As String) As DataTable
        Dim DTTemp, DTMrdBalance, DTMrd, DTBalance As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Due / Advance Status Report"
        Dim DTInvoice As DataTable
        Dim i, Balance, j As Integer
        Dim Rows() As DataRow
        Dim Row() As String
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Date", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "MRD No", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Invoice No", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Due", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Advance", .DataType = GetType(Integer)})
        DTBalance = MCP_CE.GetDataTable(STRSQL.t_balance(StrDateCondition), Connnayan_hospital)
        ' The date condition only picks which MRD numbers to report; their invoices are then
        ' looked up without it.
        DTMrd = DTBalance.DefaultView.ToTable(True, "MRD No")
        DTMrdBalance = New DataTable
        DTTemp = New DataTable
        For i = 0 To DTMrd.Rows.Count - 1
            ' Re-queries by MRD number alone, so each patient's invoices are taken from the full
            ' history. Quotes are doubled so the value fits inside the SQL literal.
            DTMrdBalance = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & Replace(DTMrd.Rows(i)(0).ToString(), "'", "''") & "'"), Connnayan_hospital)
            DTInvoice = DTMrdBalance.DefaultView.ToTable(True, "Invoice No")
            For j = 0 To DTInvoice.Rows.Count - 1
                ' Same choice as in Today_Status: the first row after sorting descending on the
                ' first column stands for the invoice.
                Rows = DTMrdBalance.Select("`Invoice No` = '" & DTInvoice.Rows(j)(0) & "'", DTMrdBalance.Columns(0).ColumnName & " desc")
                Balance = Val(Rows(0)("Balance"))
                If Balance <> 0 Then
                    ' The date is formatted as day, abbreviated month and two-digit year. Due and
                    ' Advance are copied as they are from that row.
                    Row = New String() {Convert.ToDateTime(Rows(0)("Payment Date")).ToString("d-MMM-yy"), Rows(0)("MRD No"), Rows(0)("Invoice No"), Rows(0)("Due"), Rows(0)("Advance")}
                    DTResult.Rows.Add(Row)
                End If
            Next
        Next
        Return DTResult
    End Function
    ''' <summary>
    ''' Counts patient rows per distinct Current Status.
    ''' </summary>
    Public Shared Function Patient_Status_Report(ByVal StrDateCondition As String) As DataTable
        Dim DTStatus As DataTable
        Dim DTPatient As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Department Wise Patient Status"
        Dim Records As Integer
        Dim Row() As String
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Patient Status", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "No. of Records", .DataType = GetType(Integer)})
        DTPatient = New DataTable
        DTPatient = MCP_CE.GetDataTable(STRSQL.t_patient(StrDateCondition), Connnayan_hospital)
        DTStatus = DTPatient.DefaultView.ToTable(True, "Current Status")
        For i As Integer = 0 To DTStatus.Rows.Count - 1
            ' Each row whose status equals this distinct value is counted once, so the counts add
            ' up to the total number of patient rows.
            Records = DTPatient.AsEnumerable().Where(Function(r) r.Field(Of String)("Current Status") = DTStatus.Rows(i)(0)).ToList().Count
            Row = New String() {DTStatus.Rows(i)(0), Records}
            DTResult.Rows.Add(Row)
        Next
        Return DTResult
    End Function
    ''' <summary>
    ''' Copies attendance rows in query order into a display table, adding a Serial column.
    ''' </summary>
    Public Shared Function Employees_Attendance_Report(ByVal StrDateCondition As String) As DataTable
        Dim DTAttendance As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Employees Attendance Report"
        Dim Row() As String
        Dim i As Integer
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Serial", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Date", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Group", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Name", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Status", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Time", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Remarks", .DataType = GetType(String)})
        DTAttendance = New DataTable
        DTAttendance = MCP_CE.GetDataTable(STRSQL.t_attendance(StrDateCondition), Connnayan_hospital)
        For i = 0 To DTAttendance.Rows.Count - 1
            ' Serial is the position plus one, so numbering starts at 1.
            Row = New String() {i + 1, DTAttendance.Rows(i)("Date"), DTAttendance.Rows(i)("Emp Group"), DTAttendance.Rows(i)("Name"), DTAttendance.Rows(i)("Status"), DTAttendance.Rows(i)("Time"), DTAttendance.Rows(i)("Remarks")}
            DTResult.Rows.Add(Row)
        Next
        Return DTResult
    End Function
    ''' <summary>
    ''' Builds one summary row per MRD number found in the date-filtered balance rows. It joins that
    ''' patient's billing totals with the name and status from their newest patient record.
    ''' </summary>
    Public Shared Function Patient_Wise_Bussiness(ByVal StrDate_t_balance As String, ByVal StrDate_t_patient As String) As DataTable
        Dim StrCondition As String
        Dim DTTemp, DTMrdBalance, DTMrd, DTBalance As DataTable
        Dim DTResult As New DataTable
        DTResult.TableName = "Patient Wise Total Business Report"
        Dim DTPatient As DataTable
        Dim AdvanceAmount As Integer
        Dim Row() As String
        Dim Balance As Integer
        Dim StrPatientCondition As String
        Dim Discount As Integer
        Dim DTInvoice As DataTable
        Dim Doctors As String
        Dim DueAmount, i As Integer
        Dim LastStep, MRDNo As String
        Dim NetBill As Integer
        Dim PatientName As String
        Dim Payment As Integer
        Dim PayDate As String
        Dim TotalBill, j As Integer
        Dim Rows() As DataRow
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Serial", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Date", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "MRD No", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Patient", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Last Step", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Doctors", .DataType = GetType(String)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Total Bill", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Discount", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Payment", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Due", .DataType = GetType(Integer)})
        DTResult.Columns.Add(New DataColumn With {.ColumnName = "Advance", .DataType = GetType(Integer)})
        StrCondition = StrDate_t_balance
        DTBalance = MCP_CE.GetDataTable(STRSQL.t_balance(StrCondition), Connnayan_hospital)
        DTMrd = DTBalance.DefaultView.ToTable(True, "MRD No")
        DTMrdBalance = New DataTable
        DTTemp = New DataTable
        DTPatient = New DataTable
        For i = 0 To DTMrd.Rows.Count - 1
            ' Appends with " and", so StrDate_t_balance must already hold a where clause. Unlike
            ' Due_Status_Report, the date filter stays on this per-patient query.
            DTMrdBalance = MCP_CE.GetDataTable(STRSQL.t_balance(StrCondition & " and a.mrd_no = '" & Replace(DTMrd.Rows(i)(0).ToString(), "'", "''") & "'"), Connnayan_hospital)
            Doctors = ""
            TotalBill = 0
            DTInvoice = DTMrdBalance.DefaultView.ToTable(True, "Invoice No")
            Dim PaymentDate As DateTime
            ' After this loop, PayDate and MRDNo hold the values from the last invoice in
            ' DTInvoice order. TotalBill adds one Bill Amount per invoice.
            For j = 0 To DTInvoice.Rows.Count - 1
                Rows = DTMrdBalance.Select("`Invoice No` = '" & DTInvoice.Rows(j)(0) & "'", DTMrdBalance.Columns(0).ColumnName & " desc")
                PaymentDate = Convert.ToDateTime(Rows(0)("Payment Date"))
                ' "D" is the long date pattern of the current culture.
                PayDate = PaymentDate.ToString("D")
                MRDNo = Rows(0)("MRD No")
                TotalBill = TotalBill + Val(Rows(0)("Bill Amount"))
            Next
            ' Payment and Discount are summed over every balance row for the patient, while
            ' TotalBill counts each invoice once.
            Payment = DTMrdBalance.AsEnumerable().Sum(Function(r) r.Field(Of Integer)("Credit Amount"))
            Discount = DTMrdBalance.AsEnumerable().Sum(Function(r) r.Field(Of Integer)("Discount"))
            ' For example, a bill of 1000 with a discount of 100 and payments of 700 gives NetBill
            ' 900 and Balance 200, so Due is 200 and Advance is 0.
            NetBill = TotalBill - Discount
            Balance = NetBill - Payment
            Select Case Balance
                Case 0
                    DueAmount = 0
                    AdvanceAmount = 0
                Case Is < 0
                    DueAmount = 0
                    ' A negative balance is kept with its sign. A payment of 1100 against a net
                    ' bill of 900 gives an Advance of -200.
                    AdvanceAmount = Balance
                Case Is > 0
                    DueAmount = Balance
                    AdvanceAmount = 0
            End Select
            StrPatientCondition = StrDate_t_patient
            ' Also needs StrDate_t_patient to start a where clause. Ordering by id descending
            ' makes row 0 the highest-id record for this MRD number.
            DTPatient = MCP_CE.GetDataTable(STRSQL.t_patient(StrPatientCondition & " and a.mrd_no = '" & Replace(MRDNo, "'", "''") & "' order by a.id desc"), Connnayan_hospital)
            PatientName = ""
            LastStep = ""
            ' If no patient record matches, name and step stay empty, and the row is still added.
            If DTPatient.Rows.Count > 0 Then
                PatientName = DTPatient.Rows(0)("Name")
                LastStep = DTPatient.Rows(0)("Current Status")
            End If
            ' Serial follows the MRD position plus one, so there is one row per distinct MRD
            ' number.
            Row = New String() {i + 1, PayDate, MRDNo, PatientName, LastStep, Doctors, TotalBill, Discount, Payment, DueAmount, AdvanceAmount}
            DTResult.Rows.Add(Row)
        Next
        Return DTResult
    End Function
End Class
