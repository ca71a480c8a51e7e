Imports System.Data.SqlServerCe
Imports System.Runtime.CompilerServices
Imports MySql.Data.MySqlClient

''' <summary>
''' The licence screens: start, trial registration, obtain new key, active licence info,
''' check for update. They run behind the scratch licence of the fixture Licence; the start and the
''' registration also meet the licence stand-in itself, which holds no key and refuses every
''' registration.
''' </summary>
Public Class LicenceTests

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
        UseLicenceServer(Licence.Scratch)
        Licence.SetKey(365)
        Licence.RootSql("DELETE FROM ehms_test_licence.t_update_link;")
    End Sub

    ''' <summary>The licence stand-in holds no key for this machine, so the start goes to trial registration.</summary>
    <Test> Public Sub StartWithoutAKeyOpensTrialRegistration()
        UseLicenceServer(Global.Eye_Hospital.My.Settings.LicenceServer)
        Dim f As New frmWelcome
        f.Show()
        Pump(500)
        Assert.That(f.Visible, [Is].False)
        Assert.That(Application.OpenForms.OfType(Of frmTrialRegistration)().Single().Visible, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Home)(), [Is].Empty)
    End Sub

    ''' <summary>Behind the check the key's dates and days are shown, the progress runs and Home opens.</summary>
    <Test> Public Sub StartWithAnActiveKeyOpensHome()
        Licence.SetKey(30, 10)
        Dim f As New frmWelcome
        f.Show()
        Pump(300)
        Assert.That(f.lblLicenseKey.Text, [Is].EqualTo("Licence Key : TEST-KEY-30"))
        Assert.That(f.lblActivation_Date.Text, [Is].EqualTo(Today.AddDays(-10).ToString("D")))
        Assert.That(f.lblExpiryDate.Text, [Is].EqualTo(Today.AddDays(20).ToString("D")))
        Assert.That(f.lblKeyValidity.Text, [Is].EqualTo("30 Days"))
        Assert.That(f.lblRemainingDays.Text, [Is].EqualTo("19 Days").Or.EqualTo("20 Days"))
        Assert.That(f.lblLicensedTo.Text, [Is].EqualTo("Licensed To : " & Licence.Hospital))
        Assert.That(f.lblLicenseStatus.Text, [Is].EqualTo("License Status : Active"))
        Pump(4000)
        Assert.That(f.ProgressBar1.Value, [Is].EqualTo(100))
        Assert.That(f.Visible, [Is].False)
        Dim shown = Application.OpenForms.OfType(Of Home)().Single()
        Assert.That(shown.Visible, [Is].True)
        Assert.That(shown.Text, [Is].EqualTo(Licence.Hospital))
        Assert.That(Errors, [Is].Empty)
    End Sub

    ''' <summary>An expired key is shown InActive with no days left, and the start stops at its close button.</summary>
    <Test> Public Sub StartWithAnExpiredKeyStops()
        Licence.SetKey(30, 40)
        Dim f As New frmWelcome
        f.Show()
        Pump(3500)
        Assert.That(f.lblLicenseStatus.Text, [Is].EqualTo("License Status : InActive"))
        Assert.That(f.lblRemainingDays.Text, [Is].EqualTo("0 Days"))
        Assert.That(f.btnClose.Visible, [Is].True)
        Assert.That(f.Visible, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Home)(), [Is].Empty)
    End Sub

    ''' <summary>An empty required field gets its error icon and nothing is registered.</summary>
    <Test> Public Sub TrialRegistrationMarksAnEmptyRequiredField()
        Dim f As New frmTrialRegistration
        f.Show()
        FillRegistration(f)
        f.txtAddressLine2.Text = ""
        f.btnRegistration.PerformClick()
        Pump()
        Assert.That(f.err1.GetError(f.txtAddressLine2), [Is].EqualTo("This field is required."))
        Assert.That(f.ProgressBar1.Value, [Is].EqualTo(5))
        Assert.That(Messages, [Is].Empty)
    End Sub

    ''' <summary>The licence stand-in refuses a complete registration; the refusal is shown and the local database stays.</summary>
    <Test> Public Sub TrialRegistrationIsRefusedByTheLicenceServer()
        UseLicenceServer(Global.Eye_Hospital.My.Settings.LicenceServer)
        Dim f As New frmTrialRegistration
        f.Show()
        FillRegistration(f)
        f.btnRegistration.PerformClick()
        Pump()
        Assert.That(Messages.Single(), Does.StartWith("INSERT command denied"))
        Assert.That(f.Visible, [Is].True)
        Assert.That(f.ProgressBar1.Value, [Is].EqualTo(5))
        Assert.That(IO.File.Exists(DB_Path & DB_Name), [Is].True)
        Assert.That(Query("select * from t_license_key").Rows.Count, [Is].EqualTo(0))
    End Sub

    ''' <summary>A key newer than the local one on the licence server comes into the local t_license_key.</summary>
    <Test> Public Sub ObtainNewKeyBringsTheServersKeyHome()
        MCP_CE.ExcuteQuery("Insert into t_license_key (pc_ref_no, company_name, licence_key, key_validity, grace_days) Values ('" & P.Get_ID() & "', '" & Licence.Hospital & "', 'Free Trial', 15, 0)", New SqlCeConnection(MCP.cn()))
        Dim f As New frmObtainKey
        f.Show()
        Assert.That(f.txtPCRefNo.Text, [Is].EqualTo(P.Get_ID()))
        f.btnObtainKey.PerformClick()
        Pump()
        Dim keys = Query("select licence_key, key_validity, expiry_date from t_license_key order by id desc")
        Assert.That(keys.Rows.Count, [Is].EqualTo(2))
        Assert.That(keys.Rows(0)("licence_key"), [Is].EqualTo("TEST-KEY-365"))
        Assert.That(keys.Rows(0)("key_validity"), [Is].EqualTo(365))
        Assert.That(keys.Rows(0)("expiry_date"), [Is].EqualTo(Today.AddDays(365).ToString("D")))
        Assert.That(Messages(0), Does.StartWith("New License Key ( TEST-KEY-365 ) has obtained & Activated."))

        ' A database made by the DB utility (clsDB, as UseScratchDatabase makes it) holds no local key.
        UseScratchDatabase()
        Dim g As New frmObtainKey
        g.Show()
        g.btnObtainKey.PerformClick()
        Pump()
        Assert.That(Messages(0), Does.StartWith("New License Key ( TEST-KEY-365 ) has obtained & Activated."))
        Assert.That(Value("select licence_key from t_license_key"), [Is].EqualTo("TEST-KEY-365"))
    End Sub

    ''' <summary>The active licence's details, counted from its activation date.</summary>
    <Test> Public Sub ActiveLicenceInfoShowsTheKey()
        Licence.SetKey(30, 10)
        Dim f As New frmAbout
        f.Show()
        Dim shown = f.lvLicenseInfo.Items.Cast(Of ListViewItem)().ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
        Assert.That(shown("Licensed To"), [Is].EqualTo(Licence.Hospital))
        Assert.That(shown("PC Refrence No."), [Is].EqualTo(P.Get_ID()))
        Assert.That(shown("License Key"), [Is].EqualTo("TEST-KEY-30"))
        Assert.That(shown("Valid From"), [Is].EqualTo(Today.AddDays(-10).ToString("D")))
        Assert.That(shown("Valid To"), [Is].EqualTo(Today.AddDays(20).ToString("D")))
        Assert.That(shown("License Key Validity"), [Is].EqualTo("30 Days"))
        ' 20 days less the seconds since the key was written.
        Assert.That(shown("Remaining Days"), [Is].EqualTo("19 Days").Or.EqualTo("20 Days"))
    End Sub

    ''' <summary>With no version recorded on the licence server there is nothing to update.</summary>
    <Test> Public Sub CheckForUpdateWithNoVersionRecorded()
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Ctl(f, "labelUpdate").Text, [Is].EqualTo("No new update is available!"))
        Assert.That(f.btnUpdate.Enabled, [Is].False)
    End Sub

    ''' <summary>The version recorded on the licence server is the one running ("V" and the program's version).</summary>
    <Test> Public Sub CheckForUpdateWithThisVersionRecorded()
        Licence.RootSql("INSERT INTO ehms_test_licence.t_update_link (app_version, application_name, release_notes, download_url) " &
                        "VALUES ('V1.0.0.0', 'Eye Hospital Managment System', 'First release.', 'http://127.0.0.1:9/ehms.update');")
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Ctl(f, "labelUpdate").Text, [Is].EqualTo("No new update is available!"))
        Assert.That(f.btnUpdate.Enabled, [Is].False)
    End Sub

    ''' <summary>A newer version on the licence server is offered with its notes.</summary>
    <Test> Public Sub CheckForUpdateOffersANewerVersion()
        Licence.RootSql("INSERT INTO ehms_test_licence.t_update_link (app_version, application_name, release_notes, download_url) " &
                        "VALUES ('V9.0.0.0', 'Eye Hospital Managment System', 'Faster billing.', 'http://127.0.0.1:9/ehms.update');")
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Ctl(f, "labelUpdate").Text, [Is].EqualTo("A new version of Eye Hospital Managment System is available!"))
        Assert.That(Ctl(f, "labelDescription").Text, Does.StartWith("V9.0.0.0 is now available. You have version 1.0.0.0 installed."))
        Assert.That(f.txtReleaseNotes.Text, [Is].EqualTo("Faster billing."))
        Assert.That(f.btnUpdate.Enabled, [Is].True)
    End Sub

    Private Sub FillRegistration(ByVal f As frmTrialRegistration)
        f.txtCompanyName.Text = "Lakeside Eye Clinic"
        f.txtAddressLine1.Text = "4 Mill Lane"
        f.txtAddressLine2.Text = "Old Town"
        f.txtCity.Text = "Springfield"
        f.txtState.Text = "West"
        f.txtPinCode.Text = "700001"
        f.txtCountry.Text = "India"
        f.txtContactPersonName.Text = "R. Sen"
        f.txtContactNumber.Text = "9000000001"
        f.txtEmail.Text = "desk@lakeside.example"
        f.cmbHowComeToKnow.SelectedIndex = 1
    End Sub

    ''' <summary>Points the program at a licence server (Mono runs Mod_u's initialiser when a method naming it is compiled).</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Private Shared Sub UseLicenceServer(ByVal connection As String)
        conn_ls = New MySqlConnection(connection)
    End Sub

End Class
