Public Class SmokeTests
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub
    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub
    <Test> Public Sub UserRoleOpens()
        Dim f As New frmUserRole()
        f.Show()
        Pump()
        Assert.That(Errors, [Is].Empty)
        MsgBox("hello")
        Assert.That(Messages, Has.Member("hello"))
    End Sub
End Class
