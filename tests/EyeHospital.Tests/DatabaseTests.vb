Imports System.Data.SqlServerCe

''' <summary>The local database as every screen uses it: through clsDB, STRSQL, clsLV and MCP_CE.</summary>
Public Class DatabaseTests

    ''' <summary>
    ''' A SqlCeConnection on the scratch database, passed as the last argument to each helper under
    ''' test (GetMaxIDPlus1, Get_Field_Values, Fill_Combo, clsLV.Patient_Records and others).
    ''' </summary>
    Private conn As SqlCeConnection

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
        ' Built after UseScratchDatabase so MCP.cn() gives the connection string for this test's
        ' database.
        conn = New SqlCeConnection(MCP.cn())
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Adds a minimal patient row; enquiry keeps its time of day, which the date tests rely on to
    ''' tell midnight rows from later ones.
    ''' </summary>
    Private Sub AddPatient(ByVal mrd As String, ByVal name As String, ByVal enquiry As Date)
        Insert("t_patient", "patient_name", name, "mrd_no", mrd, "serial_no", 1, "enquiry_date", enquiry, "current_status", "Step I - Reception")
    End Sub

    ''' <summary>
    ''' Button2 deletes the database file and leaves one .old copy in Backup; pressed again with no
    ''' file it reports that; Button1 then builds the schema and seed rows.
    ''' </summary>
    <Test> Public Sub DBUtilityBacksUpAndCreatesTheDatabase()
        Dim f As New frmDBUtility()
        f.Show()
        ' Lets the form's load-time work finish before its background image is checked.
        Pump()
        Assert.That(f.UcForm22.BackgroundImage, [Is].Not.Null)
        f.Button2.PerformClick()
        Assert.That(IO.File.Exists(DB_Path & DB_Name), [Is].False)
        Assert.That(IO.Directory.GetFiles(DB_Path & "Backup", "*.old").Length, [Is].EqualTo(1))
        ' With the file already gone, this press should give "Database Does not Exist" instead of
        ' deleting again.
        f.Button2.PerformClick()
        f.Button1.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Database Deleted Successfully.", "Database Does not Exist", "Done"}))
        ' The rebuilt database is expected to hold 75 tables; a missing or extra CREATE changes
        ' this count.
        Assert.That(Query("Select * from INFORMATION_SCHEMA.TABLES").Rows.Count, [Is].EqualTo(75))
        ' A seeded employee row proves Button1 loads data as well as tables.
        Assert.That(Get_Field_Values("emp_name", "t_employee_list", " where emp_id = 'DOC001'", conn), [Is].Not.Empty)
        f.UcForm22.btnClose.PerformClick()
        ' Lets the close from the form's own button be processed before IsDisposed is read.
        Pump()
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    ''' <summary>
    ''' GetMaxIDPlus1 gives the column's maximum plus one, and GetCountPlus1 gives the row count
    ''' plus one, with an empty string meaning no where clause; for example, 5 areas with a highest
    ''' slno of 5 give 6 for both.
    ''' </summary>
    <Test> Public Sub NextIdsAndCountsComeFromTheTables()
        Dim areas As Integer = Query("Select * from m_area").Rows.Count
        Assert.That(areas, [Is].GreaterThan(0))
        Assert.That(GetMaxIDPlus1("slno", "m_area", conn), [Is].EqualTo(CInt(Query("Select max(slno) as m from m_area").Rows(0)(0)) + 1))
        ' t_patient has no rows here, and the helper still yields 1 rather than failing on the
        ' empty maximum.
        Assert.That(GetMaxIDPlus1("id", "t_patient", conn), [Is].EqualTo(1))
        Assert.That(GetCountPlus1("m_area", "", conn), [Is].EqualTo(areas + 1))
        Assert.That(Messages, [Is].Empty)
    End Sub

    ''' <summary>
    ''' Patient_Records takes the day as dd MMM yyyy text and must match a patient enquired at 10:30
    ''' that day while leaving out yesterday's patient.
    ''' </summary>
    <Test> Public Sub TheDaysPatientsAreFoundByTheirDateText()
        Dim today As Date = Date.Today
        ' 10.5 hours puts the enquiry at 10:30, so a match needs the time part ignored.
        AddPatient("MRD-1", "Asha", today.AddHours(10.5))
        AddPatient("MRD-2", "Ravi", today.AddDays(-1).AddHours(9))
        Dim lv As New ListView()
        clsLV.Patient_Records(today.ToString("dd MMM yyyy"), "", lv, conn)
        Assert.That(lv.Items.Count, [Is].EqualTo(1))
        ' Column 6 of the list holds the MRD number, and column 4 the enquiry date shown without
        ' its time.
        Assert.That(lv.Items(0).SubItems(6).Text, [Is].EqualTo("MRD-1"))
        Assert.That(lv.Items(0).SubItems(4).Text, [Is].EqualTo(today.ToString("dd MMM yyyy")))
    End Sub

    ''' <summary>
    ''' A date column compared with date text matches the exact moment, so only the midnight row
    ''' equals today's date, and a text column matches regardless of case.
    ''' </summary>
    <Test> Public Sub DateColumnsCompareAsDatesAndTextIgnoresCase()
        AddPatient("mrd-7", "Midnight", Date.Today)
        AddPatient("MRD-8", "Morning", Date.Today.AddHours(9))
        ' The 9:00 row has the same day but a different time, so it is not equal to the date text,
        ' which carries no time.
        Dim byDate As DataTable = Query("Select patient_name from t_patient where enquiry_date = '" & Date.Today.ToString("dd MMM yyyy") & "'")
        Assert.That(byDate.Rows.Count, [Is].EqualTo(1))
        Assert.That(byDate.Rows(0)(0), [Is].EqualTo("Midnight"))
        ' The culture's long date pattern ("D") must be read as the same date, matching the same
        ' single row.
        Assert.That(Query("Select * from t_patient where enquiry_date = '" & Date.Today.ToString("D") & "'").Rows.Count, [Is].EqualTo(1))
        ' The row was stored as mrd-7 and is found with MRD-7, so the comparison ignores case.
        Assert.That(Get_Field_Values("patient_name", "t_patient", " where mrd_no = 'MRD-7'", conn), [Is].EqualTo("Midnight"))
    End Sub

    ''' <summary>
    ''' Fill_Combo binds a BindingSource holding one more item than the table has rows; Qty_Per_Unit
    ''' and Check_Record_Exist are checked against the same table.
    ''' </summary>
    <Test> Public Sub CombosAndListsShowTheTablesRows()
        Dim combo As New ComboBox()
        Fill_Combo(combo, "id", "unit_name", "m_medicine_unit", "", conn)
        Dim units As DataTable = Query("Select id, unit_name, quantity_per_unit from m_medicine_unit order by id")
        Assert.That(CType(combo.DataSource, BindingSource).Count, [Is].EqualTo(units.Rows.Count + 1))
        Assert.That(Qty_Per_Unit(units.Rows(0)("id"), conn), [Is].EqualTo(units.Rows(0)("quantity_per_unit")))
        Assert.That(Check_Record_Exist("id", units.Rows(0)("id"), "m_medicine_unit", conn), [Is].True)
        ' An id not present in the table must give False; 9999 is only expected to be absent from
        ' the unit table.
        Assert.That(Check_Record_Exist("id", 9999, "m_medicine_unit", conn), [Is].False)
        Dim lv As New ListView()
        Fill_ListView(STRSQL.m_area(), "Record ID", lv, conn)
        Assert.That(lv.Items.Count, [Is].EqualTo(Query("Select * from m_area").Rows.Count))
        ' Fill_ListView lists every row but must not show the Sync column as a header.
        Assert.That(lv.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text), Has.No.Member("Sync"))
    End Sub

    ''' <summary>
    ''' The typed NewDataSet table fills from a plain adapter query, and a BindingSource over it
    ''' starts on the first row.
    ''' </summary>
    <Test> Public Sub TheTypedDataSetTakesTheTablesRows()
        AddPatient("MRD-3", "Meera", Date.Today)
        Dim ds As New NewDataSet()
        Dim da As New SqlCeDataAdapter("Select * from t_patient", conn)
        da.Fill(ds.t_patient)
        Assert.That(ds.t_patient.Count, [Is].EqualTo(1))
        Assert.That(ds.t_patient(0).patient_name, [Is].EqualTo("Meera"))
        Dim bs As New BindingSource(ds, "t_patient")
        Assert.That(CType(bs.Current, DataRowView)("mrd_no"), [Is].EqualTo("MRD-3"))
    End Sub

End Class
