Imports System.Data.SqlServerCe

''' <summary>
''' The licence screens (J01-J05): start, trial registration, obtain new key, active licence info,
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
        Licence.SetKey(365)
        Licence.RootSql("DELETE FROM ehms_test_licence.t_update_link;")
    End Sub

    ''' <summary>J03: a key newer than the local one on the licence server comes into the local t_license_key.</summary>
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
    End Sub

    ''' <summary>J04: the active licence's details, counted from its activation date.</summary>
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

    ''' <summary>J05: with no version recorded on the licence server there is nothing to update.</summary>
    <Test> Public Sub CheckForUpdateWithNoVersionRecorded()
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Shown(f, "labelUpdate"), [Is].EqualTo("No new update is available!"))
        Assert.That(f.btnUpdate.Enabled, [Is].False)
    End Sub

    ''' <summary>J05: the version recorded on the licence server is the one running ("V" and the program's version).</summary>
    <Test> Public Sub CheckForUpdateWithThisVersionRecorded()
        Licence.RootSql("INSERT INTO ehms_test_licence.t_update_link (app_version, application_name, release_notes, download_url) " &
                        "VALUES ('V1.0.0.0', 'Eye Hospital Managment System', 'First release.', 'http://127.0.0.1:9/ehms.update');")
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Shown(f, "labelUpdate"), [Is].EqualTo("No new update is available!"))
        Assert.That(f.btnUpdate.Enabled, [Is].False)
    End Sub

    ''' <summary>J05: a newer version on the licence server is offered with its notes.</summary>
    <Test> Public Sub CheckForUpdateOffersANewerVersion()
        Licence.RootSql("INSERT INTO ehms_test_licence.t_update_link (app_version, application_name, release_notes, download_url) " &
                        "VALUES ('V9.0.0.0', 'Eye Hospital Managment System', 'Faster billing.', 'http://127.0.0.1:9/ehms.update');")
        Dim f As New frmUpdateCheck
        f.Show()
        Assert.That(Shown(f, "labelUpdate"), [Is].EqualTo("A new version of Eye Hospital Managment System is available!"))
        Assert.That(Shown(f, "labelDescription"), Does.StartWith("V9.0.0.0 is now available. You have version 1.0.0.0 installed."))
        Assert.That(f.txtReleaseNotes.Text, [Is].EqualTo("Faster billing."))
        Assert.That(f.btnUpdate.Enabled, [Is].True)
    End Sub

    ''' <summary>The text of a control the form's designer keeps private.</summary>
    Private Function Shown(ByVal f As Form, ByVal name As String) As String
        Return f.Controls.Find(name, True)(0).Text
    End Function

End Class
