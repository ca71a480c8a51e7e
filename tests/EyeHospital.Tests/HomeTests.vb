''' <summary>Home: its caption and status bar from the licence, and the screens its menus and toolbar open.</summary>
Public Class HomeTests

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Walks a ToolStrip item tree depth first: a menu item with children is replaced by its
    ''' leaves, and a childless menu item or a toolbar button is yielded; separators, labels and
    ''' other item types are dropped.
    ''' </summary>
    Private Shared Iterator Function Leaves(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each item As ToolStripItem In items
            Dim menu = TryCast(item, ToolStripMenuItem)
            If menu IsNot Nothing AndAlso menu.DropDownItems.Count > 0 Then
                For Each leaf In Leaves(menu.DropDownItems)
                    Yield leaf
                Next
            ElseIf menu IsNot Nothing OrElse TypeOf item Is ToolStripButton Then
                Yield item
            End If
        Next
    End Function

    ''' <summary>Clicks an item and returns the type names of the forms it opened, closing them again.</summary>
    Private Shared Function Opens(ByVal h As Home, ByVal item As ToolStripItem) As List(Of String)
        ' The snapshot taken before the click lets Except find only the forms this click opened.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        item.PerformClick()
        ' Gives the click's handlers time to open their forms before the form list is read again.
        Pump(50)
        ' Message boxes are left out, so an item that only shows a message counts as opening
        ' nothing.
        Dim opened = Application.OpenForms.Cast(Of Form)().Except(before).Where(Function(f) f.GetType().Name <> "MessageBoxForm").ToList()
        ' Closing and disposing each opened form puts the next click back to the same starting set
        ' of open forms.
        For Each f In opened
            f.Close()
            f.Dispose()
        Next
        Return opened.Select(Function(f) f.GetType().Name).ToList()
    End Function

    ''' <summary>
    ''' Every leaf menu item and toolbar button, apart from three skipped ones, must open a form,
    ''' except the listed items that open nothing.
    ''' </summary>
    <Test> Public Sub EveryMenuItemAndToolbarButtonOpensItsScreen()
        Dim h As New Home()
        h.Show()
        Pump()
        ' Both the caption and the start of the status text come from Licence.Hospital.
        Assert.That(h.Text, [Is].EqualTo(Licence.Hospital))
        Assert.That(h.ToolStripStatusLabel1.Text, Does.StartWith(Licence.Hospital).And.Contain("App Version : 1.0.0.0"))

        ' Exist ends the program; the online report and the calculator hand an address or a
        ' program to the system.
        Dim skipped = {h.ExistToolStripMenuItem, h.showreport, h.CalculatorToolStripMenuItem}
        Dim idle As New List(Of String)
        ' Menu leaves and toolbar buttons are clicked in one sequence; an item that opens no form
        ' is recorded by name.
        For Each item In Leaves(h.MenuStrip1.Items).Concat(Leaves(h.ToolStrip1.Items)).Except(skipped)
            If Opens(h, item).Count = 0 Then idle.Add(item.Name)
        Next
        ' The items the program gives no handler.
        Assert.That(idle, [Is].EquivalentTo({"DoctorsPatientCountToolStripMenuItem", "ContentCategoryToolStripMenuItem", "ContentToolStripMenuItem",
                                                 "SystemInformationToolStripMenuItem", "ToolStripMenuItem1", "SuggestionFeedbackToolStripMenuItem",
                                                 "Release10ToolStripMenuItem", "ToolStripMenuItem6", "AboutToolStripMenuItem"}))
        ' No click may raise an error or show a message box, even among the items that open
        ' nothing.
        Assert.That(Errors, [Is].Empty)
        Assert.That(Messages, [Is].Empty)
    End Sub

    ''' <summary>
    ''' Each stock-report item and the patient payments item must open exactly one form,
    ''' frmCommingSoon.
    ''' </summary>
    <Test> Public Sub ReportItemsOpenUnderConstruction()
        Dim h As New Home()
        h.Show()
        Pump()
        For Each item In {h.DrugStockBalanceToolStripMenuItem, h.LowStockDrugsReportToolStripMenuItem, h.ExpireInCurrentMonthToolStripMenuItem,
                          h.DrugsExpireInNextMonthToolStripMenuItem, h.DrugsExpireAfter1MonthToolStripMenuItem, h.DrugsExpireAfter2MonthToolStripMenuItem,
                          h.LensStockReportToolStripMenuItem, h.LowLensStockBalanceReportToolStripMenuItem, h.FrameStockBalanceReportToolStripMenuItem,
                          h.LowFrameStockReportToolStripMenuItem, h.MiscellaneousStockBalanceToolStripMenuItem, h.LowMiscellaneousStockReportToolStripMenuItem,
                          h.PatientPaymentsDetailsToolStripMenuItem}
            ' Passing item.Name as the assertion message names the failing item when one opens
            ' something else.
            Assert.That(Opens(h, item), [Is].EqualTo({"frmCommingSoon"}), item.Name)
        Next
    End Sub

End Class
