Imports MySql.Data.MySqlClient

''' <summary>
''' The licence every test runs behind: a scratch licence database on the local MariaDB (beside the
''' licence stand-in, whose tables it copies) holding a key for this machine. The stand-in itself
''' holds no key and refuses registrations, so nothing passes the check without this.
''' </summary>
<SetUpFixture>
Public Class Licence

    Public Const Hospital As String = "Test Eye Hospital"
    Public Shared ReadOnly Scratch As String = "Server=127.0.0.1;Port=3306;Database=ehms_test_licence;UID=ehms_test;PASSWORD=ehms_test_pw;Allow Zero Datetime=True"

    ''' <summary>Runs SQL as MariaDB's root through the mysql client.</summary>
    Public Shared Sub RootSql(ByVal sql As String)
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("mysql", "-uroot") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardError = True}
        p.Start()
        p.StandardInput.Write(sql)
        p.StandardInput.Close()
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    ''' <summary>Gives this machine a key activated daysAgo days ago, valid for validity days.</summary>
    Public Shared Sub SetKey(ByVal validity As Integer, Optional ByVal daysAgo As Integer = 0)
        RootSql("DELETE FROM ehms_test_licence.t_license_key;" &
                "INSERT INTO ehms_test_licence.t_license_key (pc_ref_no, company_name, licence_key, activation_date, key_validity, grace_days) " &
                "VALUES ('" & P.Get_ID() & "', '" & Hospital & "', 'TEST-KEY-" & validity & "', NOW() - INTERVAL " & daysAgo & " DAY, " & validity & ", 0);")
    End Sub

    <OneTimeSetUp>
    Public Sub MakeScratchLicence()
        RootSql("CREATE DATABASE IF NOT EXISTS ehms_test_licence;" &
                "CREATE TABLE IF NOT EXISTS ehms_test_licence.t_license_key LIKE license_db.t_license_key;" &
                "CREATE TABLE IF NOT EXISTS ehms_test_licence.t_update_link LIKE license_db.t_update_link;" &
                "CREATE TABLE IF NOT EXISTS ehms_test_licence.t_company_details LIKE license_db.t_company_details;" &
                "DELETE FROM ehms_test_licence.t_update_link;" &
                "CREATE USER IF NOT EXISTS 'ehms_test'@'localhost' IDENTIFIED BY 'ehms_test_pw';" &
                "CREATE USER IF NOT EXISTS 'ehms_test'@'127.0.0.1' IDENTIFIED BY 'ehms_test_pw';" &
                "GRANT ALL ON ehms_test_licence.* TO 'ehms_test'@'localhost';" &
                "GRANT ALL ON ehms_test_licence.* TO 'ehms_test'@'127.0.0.1';")
        SetKey(365)
        conn_ls = New MySqlConnection(Scratch)
        Assert.That(HospitalName(), [Is].EqualTo(Hospital))
    End Sub

    ''' <summary>Mono runs a module's initialiser when it compiles a method that names it, so PC is named apart.</summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Function HospitalName() As String
        Return PC.Hospital_Name
    End Function

End Class
