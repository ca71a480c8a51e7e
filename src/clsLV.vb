Imports Eye_Hospital.MCP_CE
Imports System.Data.SqlServerCe

Public Class clsLV

    ''' <summary>
    ''' Loads the patient list for one enquiry date into lvPatientList and then sets every column
    ''' width by position. The query built by STRSQL.t_patient must yield at least 31 columns,
    ''' because indexes 0 through 30 are addressed directly and a missing index throws.
    ''' </summary>
    Public Shared Sub Patient_Records(ByVal Record_Date As String, ByVal Condition As String, ByVal lvPatientList As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Dim condition1 As String
        ' Record_Date is compared as text against enquiry_date rendered with CONVERT style 106
        ' (day, abbreviated month name, four-digit year), so the caller must pass the date in
        ' exactly that shape. Its single quotes are doubled to keep it inside the literal.
        ' Condition is appended verbatim between the date test and the ordering by serial_no, so
        ' it must be empty or start with a connector such as " and ...".
        condition1 = " where CONVERT(nvarchar(15), enquiry_date, 106) = '" & Replace(Record_Date, "'", "''") & "'" & Condition & " order by a.serial_no"
        Fill_ListView(STRSQL.t_patient(condition1), "Record ID", lvPatientList, Connnayan_hospital)
        With lvPatientList
            ' Columns 0 and 1 are collapsed to zero width, as are 23 through 28 below, so their
            ' values stay in each item's subitems but are not visible to the user.
            .Columns(0).Width = 0
            .Columns(1).Width = 0
            .Columns(2).Width = 40
            .Columns(3).Width = 45
            .Columns(4).Width = 100
            .Columns(5).Width = 40
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 50
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
            .Columns(13).Width = 45
            .Columns(14).Width = 80
            .Columns(15).Width = 60
            .Columns(16).Width = 60
            .Columns(17).Width = 80
            .Columns(18).Width = 80
            .Columns(19).Width = 80
            .Columns(20).Width = 80
            .Columns(21).Width = 80
            .Columns(22).Width = 80
            .Columns(23).Width = 0
            .Columns(24).Width = 0
            .Columns(25).Width = 0
            .Columns(26).Width = 0
            .Columns(27).Width = 0
            .Columns(28).Width = 0
            ' Columns 29 and 30 become visible again after the hidden block, so the visible
            ' columns are not contiguous; these positions must follow the column order of the
            ' select list that STRSQL.t_patient produces.
            .Columns(29).Width = 80
            .Columns(30).Width = 80
        End With
    End Sub

    ''' <summary>
    ''' Builds a two-column label and value sheet for one patient from five separate lookups on
    ''' MRD_No: registration, optometry, doctor chamber, counselling and PCB test, appended in that
    ''' order. A section and its header row appear only when its query returns rows. Only the first
    ''' returned row is shown, so if several records share the MRD number, the query's row order
    ''' decides which one appears.
    ''' </summary>
    Public Shared Sub Show_Patient_Details(ByVal Record_Date As String, ByVal MRD_No As String, ByVal ListView1 As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        ListView1.View = View.Details
        ListView1.GridLines = True
        ListView1.FullRowSelect = True
        ' Columns and items are cleared first, so a repeated call replaces the previous patient's
        ' sheet instead of appending to it.
        ListView1.Columns.Clear()
        ListView1.Columns.Add("", 140)
        ListView1.Columns.Add("", 300)
        ListView1.Items.Clear()

        ' The array has three slots, but only slots 0 and 1 are filled, matching the two columns
        ' added above. It is reused for every row because each new ListViewItem builds its
        ' subitems from the strings present when it is constructed.
        Dim Items(2) As String
        Dim dt As New DataTable
        ' The MRD number has its single quotes doubled so it stays inside the SQL literal. The
        ' same filter on a.mrd_no is used for every later section, so each STRSQL builder called
        ' here must alias its main table as a.
        dt = GetDataTable(STRSQL.t_patient(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        Dim Lvw As ListViewItem
        ' Field names given to the row indexer must match the query's column names exactly,
        ' including spaces and slashes such as "Area / Locality"; a missing name throws instead of
        ' showing a blank.
        If dt.Rows.Count > 0 Then
            Items(0) = ""
            ' Section headers put the title in the value column and leave the label column empty.
            ' They then get red text on a light blue background and a bold copy of the list's
            ' font.
            Items(1) = "Patient Details"
            Lvw = New ListViewItem(Items)
            Lvw.ForeColor = Color.Red
            Lvw.BackColor = Color.LightBlue
            Lvw.Font = New Font(ListView1.Font, FontStyle.Bold)
            ListView1.Items.Add(Lvw)

            Items(0) = "Patient Name"
            Items(1) = dt.Rows(0)("Name").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Marital Status"
            Items(1) = dt.Rows(0)("Marital Status").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Address"
            Items(1) = dt.Rows(0)("Address").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Area Locality"
            Items(1) = dt.Rows(0)("Area / Locality").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Occupation"
            Items(1) = dt.Rows(0)("Occupation").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Insurance"
            Items(1) = dt.Rows(0)("Insurance").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Insurance Details"
            Items(1) = dt.Rows(0)("Insurance Details").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            ' Several labels differ from their source columns: "Refered For" reads "For" and "No."
            ' reads "No". Further down, "Convergence" reads "Coverage" and "Advice / Remarks"
            ' reads "Advice". Changing a label does not change the column it reads.
            Items(0) = "Refered For"
            Items(1) = dt.Rows(0)("For").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "No."
            Items(1) = dt.Rows(0)("No").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Refered By"
            Items(1) = dt.Rows(0)("Refered By").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            ' In this section the table is disposed only when it had rows. The sections below
            ' dispose after their If, so their tables are released whether or not they held rows.
            dt.Dispose()
        End If

        'Optometry
        dt = GetDataTable(STRSQL.t_optometrist(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Items(0) = ""
            Items(1) = "Optometry Details"
            Lvw = New ListViewItem(Items)
            Lvw.ForeColor = Color.Red
            Lvw.BackColor = Color.LightBlue
            Lvw.Font = New Font(ListView1.Font, FontStyle.Bold)
            ListView1.Items.Add(Lvw)

            Items(0) = "Optometry Test Date"
            Items(1) = dt.Rows(0)("Date").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Optometrist Name"
            Items(1) = dt.Rows(0)("Optometrist Name").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Visual Acuity "
            ' Visual acuity packs both eyes into one value cell and is followed by two
            ' continuation rows with empty labels. For example, with Re Unaided "6/12" and Le
            ' Unaided "6/9", the cell reads "Unaided", a tab, then ":  ( RE - 6/12, LE - 6/9 )".
            ' This first line has two spaces after the colon; the glass and pinhole lines have
            ' one.
            Items(1) = "Unaided " & vbTab & ":  ( RE - " & dt.Rows(0)("Re Unaided").ToString & ", LE - " & dt.Rows(0)("Le Unaided").ToString & " )"
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = ""
            Items(1) = "With Glass " & vbTab & ": ( RE - " & dt.Rows(0)("Re Glass").ToString & ", LE - " & dt.Rows(0)("Le Glass").ToString & " )"
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = ""
            Items(1) = "With Pinhole " & vbTab & ": ( RE - " & dt.Rows(0)("Re Pinhole").ToString & ", LE - " & dt.Rows(0)("Le Pinhole").ToString & " )"
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "C /o."
            Items(1) = dt.Rows(0)("Co").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Complain Type"
            Items(1) = dt.Rows(0)("Complain Type").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Other Complain"
            Items(1) = dt.Rows(0)("Other Complain").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Examination"
            Items(1) = dt.Rows(0)("Examination").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "a) Ant Segment"
            Items(1) = dt.Rows(0)("Ant Segment").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "E.O.M."
            Items(1) = dt.Rows(0)("Eom").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Convergence"
            Items(1) = dt.Rows(0)("Coverage").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Past History"
            Items(1) = dt.Rows(0)("Past History").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Remarks"
            Items(1) = dt.Rows(0)("Remarks").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)
        End If
        dt.Dispose()

        'Doctor Chember
        dt = GetDataTable(STRSQL.t_dchamber(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Items(0) = ""
            Items(1) = "Doctor Report Details"
            Lvw = New ListViewItem(Items)
            Lvw.ForeColor = Color.Red
            Lvw.BackColor = Color.LightBlue
            Lvw.Font = New Font(ListView1.Font, FontStyle.Bold)
            ListView1.Items.Add(Lvw)

            Items(0) = "Founds"
            Items(1) = dt.Rows(0)("Founds").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Disc"
            Items(1) = dt.Rows(0)("Disc").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "CDR"
            Items(1) = dt.Rows(0)("Cdr").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Macula"
            Items(1) = dt.Rows(0)("Macula").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Vessels"
            Items(1) = dt.Rows(0)("Vessels").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Periphery"
            Items(1) = dt.Rows(0)("Periphery").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Investigation"
            Items(1) = dt.Rows(0)("Investigation").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "OT Require"
            Items(1) = dt.Rows(0)("Ot Require").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Advice / Remarks"
            Items(1) = dt.Rows(0)("Advice").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)
        End If
        dt.Dispose()

        'Counselling
        dt = GetDataTable(STRSQL.t_otcounselling(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Items(0) = ""
            Items(1) = "Counselling Details"
            Lvw = New ListViewItem(Items)
            Lvw.ForeColor = Color.Red
            Lvw.BackColor = Color.LightBlue
            Lvw.Font = New Font(ListView1.Font, FontStyle.Bold)
            ListView1.Items.Add(Lvw)

            Items(0) = "Counselling Date"
            Items(1) = dt.Rows(0)("Counselling Date").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Counsellor"
            Items(1) = dt.Rows(0)("Counsellor Name").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Package Decided"
            Items(1) = dt.Rows(0)("Package Decided").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Date Finalized"
            Items(1) = dt.Rows(0)("Date Finalized").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Remarks"
            Items(1) = dt.Rows(0)("Remarks").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)
        End If
        dt.Dispose()

        'PCBTest
        dt = GetDataTable(STRSQL.t_pcbtest(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        ' As in the optometry section, the date here comes from a column named "Date". The two do
        ' not clash because each section reads its own freshly loaded DataTable.
        If dt.Rows.Count > 0 Then
            Items(0) = ""
            Items(1) = "PCB Test Details"
            Lvw = New ListViewItem(Items)
            Lvw.ForeColor = Color.Red
            Lvw.BackColor = Color.LightBlue
            Lvw.Font = New Font(ListView1.Font, FontStyle.Bold)
            ListView1.Items.Add(Lvw)

            Items(0) = "PCB By"
            Items(1) = dt.Rows(0)("PCB By").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "PCB Date"
            Items(1) = dt.Rows(0)("Date").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Tn-R"
            Items(1) = dt.Rows(0)("Tn-R").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Tn-L"
            Items(1) = dt.Rows(0)("Tn-L").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Syr-R"
            Items(1) = dt.Rows(0)("Syr-R").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Syr-L"
            Items(1) = dt.Rows(0)("Syr-L").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "US"
            Items(1) = dt.Rows(0)("Us").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "Dilate"
            Items(1) = dt.Rows(0)("Dilate").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)

            Items(0) = "BP"
            Items(1) = dt.Rows(0)("Bp").ToString
            Lvw = New ListViewItem(Items)
            ListView1.Items.Add(Lvw)
        End If
    End Sub

    ''' <summary>
    ''' Fills the list from the lens diopter stock query and sizes ten columns. The caller's
    ''' condition goes straight to the STRSQL builder, and the same "Record ID" text is passed to
    ''' Fill_ListView as in the other table fillers. The query must return at least ten columns; the
    ''' last one, index 9, is hidden at zero width.
    ''' </summary>
    Public Shared Sub t_lens_dioptor_stock(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_lens_dioptor_stock(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 0
        End With
    End Sub

    ''' <summary>
    ''' Frame stock version: the query must yield at least nine columns, all visible, with indexes 1
    ''' and 2 given the most room.
    ''' </summary>
    Public Shared Sub t_framestocks(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_framestocks(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 60
            .Columns(1).Width = 180
            .Columns(2).Width = 200
            .Columns(3).Width = 80
            .Columns(4).Width = 90
            .Columns(5).Width = 90
            .Columns(6).Width = 80
            .Columns(7).Width = 80
            .Columns(8).Width = 60
        End With
    End Sub

    ''' <summary>
    ''' Drug list version: the query must produce at least twelve columns, and the last two get the
    ''' widest setting of 120.
    ''' </summary>
    Public Shared Sub Drugs_List(ByVal condition As String, ByVal lvDrugsList As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_drugs(condition), "Record ID", lvDrugsList, Connnayan_hospital)
        With lvDrugsList
            .Columns(0).Width = 45
            .Columns(1).Width = 60
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 80
            .Columns(6).Width = 50
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 70
            .Columns(10).Width = 120
            .Columns(11).Width = 120
        End With
    End Sub

    ''' <summary>
    ''' Miscellaneous stock needs at least eleven columns. Indexes 3 and 10 are hidden at zero width
    ''' but remain in each item's subitems.
    ''' </summary>
    Public Shared Sub t_miscellaneous_stock(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_miscellaneous_stock(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 60
            .Columns(1).Width = 80
            .Columns(2).Width = 50
            .Columns(3).Width = 0
            .Columns(4).Width = 100
            .Columns(5).Width = 80
            .Columns(6).Width = 60
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 0
        End With
    End Sub

    ''' <summary>
    ''' Drug price list needs at least fourteen columns; index 0 is kept narrow at 25.
    ''' </summary>
    Public Shared Sub t_drugs_price(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_drugs_price(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 25
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 50
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
            .Columns(13).Width = 100
        End With
    End Sub

    ''' <summary>
    ''' Drug master list needs at least nine columns, all visible.
    ''' </summary>
    Public Shared Sub m_druglists(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.m_druglists(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 60
            .Columns(1).Width = 60
            .Columns(2).Width = 60
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
        End With
    End Sub

    ''' <summary>
    ''' Purchase register needs at least twelve columns, all visible.
    ''' </summary>
    Public Shared Sub t_purchase_register(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_purchase_register(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 80
            .Columns(1).Width = 130
            .Columns(2).Width = 60
            .Columns(3).Width = 100
            .Columns(4).Width = 60
            .Columns(5).Width = 100
            .Columns(6).Width = 60
            .Columns(7).Width = 60
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
        End With
    End Sub

    ''' <summary>
    ''' Lens price list needs at least thirteen columns, all visible.
    ''' </summary>
    Public Shared Sub t_lens_price(ByVal condition As String, ByVal lv_Name As ListView, ByVal Connnayan_hospital As SqlCeConnection)
        Fill_ListView(STRSQL.t_lens_price(condition), "Record ID", lv_Name, Connnayan_hospital)
        With lv_Name
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
        End With
    End Sub

End Class
