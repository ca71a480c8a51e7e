''' <summary>
''' Shows the license details from the first row of the license table as label/value rows in a
''' two-column list view when the About form loads. The load handler passes the table to
''' License_Info. License_Info reuses one string array for every row. The end date and the remaining
''' days are both worked out from the activation date plus the key_validity day count.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call License_Info(Mod_u.dt_licence())
    End Sub

    ''' <summary>
    ''' Expects dt to hold at least one row with these columns. Each call adds two more columns.
    ''' </summary>
    Public Sub License_Info(ByVal dt As DataTable)
        Dim lvTemp(2) As String

        lvLicenseInfo.Columns.Add("", 200)
        lvLicenseInfo.Columns.Add("", 250)

        lvTemp(0) = "Licensed To"
        lvTemp(1) = dt.Rows(0)("company_name").ToString
        Dim lvItem As ListViewItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        lvTemp(0) = "PC Refrence No."
        lvTemp(1) = dt.Rows(0)("pc_ref_no").ToString
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        lvTemp(0) = "License Key"
        lvTemp(1) = dt.Rows(0)("licence_key").ToString
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        lvTemp(0) = "Valid From"
        lvTemp(1) = Convert.ToDateTime(dt.Rows(0)("activation_date")).ToString("D")
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        ' Val reads only leading numeric text, so a non-numeric value yields 0 days. This value
        ' comes from a fresh Mod_u.dt_licence() call, not from dt.
        Dim key_validity As Integer = CInt(Val(Mod_u.dt_licence().Rows(0)("key_validity")))
        lvTemp(0) = "Valid To"
        ' lvTemp(1) still holds the long-date text of Valid From, so that text is parsed back to a
        ' date and key_validity days are added to it.
        lvTemp(1) = Convert.ToDateTime(lvTemp(1)).AddDays(key_validity).ToString("D")
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        lvTemp(0) = "License Key Validity"
        lvTemp(1) = dt.Rows(0)("key_validity").ToString & " Days"
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

        ' ts.Days drops partial days, so 2 days 20 hours shows as 2. The value turns negative once
        ' the period has passed.
        Dim ts As TimeSpan = Convert.ToDateTime(dt.Rows(0)("activation_date")).AddDays(key_validity) - Convert.ToDateTime(Now.ToString)
        Dim remaning_days As Integer = ts.Days

        lvTemp(0) = "Remaining Days"
        lvTemp(1) = remaning_days & " Days"
        lvItem = New ListViewItem(lvTemp)
        lvLicenseInfo.Items.Add(lvItem)

    End Sub
End Class
