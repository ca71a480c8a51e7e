Partial Public Class Home
    Inherits Form

    ''' <summary>
    ''' Each handler here sets MdiParent and then shows the form. Assigning MdiParent throws unless
    ''' this form has IsMdiContainer set. Children opened this way stay inside this window and are
    ''' closed along with it.
    ''' </summary>
    Private Sub CodeGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodeGroupToolStripMenuItem.Click
        ' MdiParent is set before Show, so the form first appears inside this window rather than
        ' as a separate top-level window.
        frmCodeGroup.MdiParent = Me
        ' Closing a non-modal form disposes it, and calling Show on a disposed form throws. Each
        ' form reference used in these handlers must therefore give a live instance on every
        ' click.
        frmCodeGroup.Show()

    End Sub

    ''' <summary>
    ''' ExpensesToolStripMenuItem1, ExpensesToolStripMenuItem2 and
    ''' DailyExpensesListToolStripMenuItem open three different forms: frmcgExpenses here,
    ''' frmExpensesDetails and frmExpenses. Check which one is meant before changing any of them.
    ''' </summary>
    Private Sub ExpensesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpensesToolStripMenuItem1.Click
        frmcgExpenses.MdiParent = Me
        frmcgExpenses.Show()

    End Sub

    ''' <summary>
    ''' The insurance items do not share forms. Insurance type, policy type, company list and
    ''' patient insurance each have their own form.
    ''' </summary>
    Private Sub InsuranceTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceTypeToolStripMenuItem.Click
        frmInsType.MdiParent = Me
        frmInsType.Show()

    End Sub

    Private Sub InsurancePolicyTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsurancePolicyTypeToolStripMenuItem.Click
        frmInsPolicyType.MdiParent = Me
        frmInsPolicyType.Show()

    End Sub

    Private Sub InsuranceCompanyListsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceCompanyListsToolStripMenuItem.Click
        frmInsCompany.MdiParent = Me
        frmInsCompany.Show()

    End Sub

    ''' <summary>
    ''' Patient insurance opens frmPatientInsurance, which no other menu item uses.
    ''' </summary>
    Private Sub PatientInsuranceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientInsuranceToolStripMenuItem.Click
        frmPatientInsurance.MdiParent = Me
        frmPatientInsurance.Show()

    End Sub

    Private Sub DailyExpensesListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyExpensesListToolStripMenuItem.Click
        frmExpenses.MdiParent = Me
        frmExpenses.Show()

    End Sub

    Private Sub ExpensesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpensesToolStripMenuItem2.Click
        frmExpensesDetails.MdiParent = Me
        frmExpensesDetails.Show()

    End Sub

    ''' <summary>
    ''' The drug items open separate forms for the drug list, manufacturers, prices, packages and
    ''' purchases. None of these forms is reached from a second menu item.
    ''' </summary>
    Private Sub DrugsListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsListToolStripMenuItem1.Click
        frmDrugsList.MdiParent = Me
        frmDrugsList.Show()

    End Sub

    Private Sub DrugsManufacturerCompanyListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsManufacturerCompanyListToolStripMenuItem1.Click
        frmManufacturer.MdiParent = Me
        frmManufacturer.Show()

    End Sub

    Private Sub DrugsPriceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsPriceToolStripMenuItem.Click
        frmDrugsPrice.MdiParent = Me
        frmDrugsPrice.Show()

    End Sub

    Private Sub DrugsUseWithPackagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsUseWithPackagesToolStripMenuItem.Click
        frmDrugsPackages.MdiParent = Me
        frmDrugsPackages.Show()

    End Sub

    Private Sub PurchaseDrugsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseDrugsToolStripMenuItem.Click
        frmDrugPurchase.MdiParent = Me
        frmDrugPurchase.Show()

    End Sub

    ''' <summary>
    ''' The lens items follow the same layout as the drug items: the lens list, diopters, stock,
    ''' prices and purchases each have their own form.
    ''' </summary>
    Private Sub AddLensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLensToolStripMenuItem.Click
        frmLenseList.MdiParent = Me
        frmLenseList.Show()

    End Sub

    Private Sub AddLensDiopterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLensDiopterToolStripMenuItem.Click
        frmLenseDioptor.MdiParent = Me
        frmLenseDioptor.Show()

    End Sub

    Private Sub LensStockEntryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LensStockEntryToolStripMenuItem1.Click
        frmLensStock.MdiParent = Me
        frmLensStock.Show()

    End Sub

    Private Sub LensPriceListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LensPriceListToolStripMenuItem1.Click
        frmLensPrice.MdiParent = Me
        frmLensPrice.Show()

    End Sub

    Private Sub PurchaseLensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseLensToolStripMenuItem.Click
        frmLensPurchase.MdiParent = Me
        frmLensPurchase.Show()

    End Sub

    ''' <summary>
    ''' The frame items repeat that layout with their own forms for adding, filtering, stock, prices
    ''' and purchases.
    ''' </summary>
    Private Sub AddFrameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFrameToolStripMenuItem.Click
        frmAddFrame.MdiParent = Me
        frmAddFrame.Show()

    End Sub

    Private Sub FrameFilterOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameFilterOptionsToolStripMenuItem.Click
        frmFrameFilter.MdiParent = Me
        frmFrameFilter.Show()

    End Sub

    Private Sub FrameStockEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameStockEntryToolStripMenuItem.Click
        frmFrameStock.MdiParent = Me
        frmFrameStock.Show()

    End Sub

    Private Sub FramePriceListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FramePriceListToolStripMenuItem.Click
        frmFramePrice.MdiParent = Me
        frmFramePrice.Show()

    End Sub

    Private Sub PurchaseFrameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseFrameToolStripMenuItem.Click
        frmFramePurchase.MdiParent = Me
        frmFramePurchase.Show()

    End Sub

    ''' <summary>
    ''' The miscellaneous items repeat the same layout, using the frmMiscellenious forms and
    ''' frmMiscPurchase.
    ''' </summary>
    Private Sub AddMiscellaneousItemsListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMiscellaneousItemsListToolStripMenuItem1.Click
        frmMiscellenious.MdiParent = Me
        frmMiscellenious.Show()

    End Sub

    ''' <summary>
    ''' This item has only a generated name. The Handles clause is what ties it to
    ''' frmMiscelleniousStock, so searching for the menu text will not lead here.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        frmMiscelleniousStock.MdiParent = Me
        frmMiscelleniousStock.Show()

    End Sub

    Private Sub MiscellaneousItemPriceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscellaneousItemPriceToolStripMenuItem.Click
        frmMiscelleniousPrice.MdiParent = Me
        frmMiscelleniousPrice.Show()

    End Sub

    Private Sub PurchaseMiscellaneousItemsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseMiscellaneousItemsToolStripMenuItem1.Click
        frmMiscPurchase.MdiParent = Me
        frmMiscPurchase.Show()

    End Sub

    ''' <summary>
    ''' Sales open frmSale, which no other item uses.
    ''' </summary>
    Private Sub SaleProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleProductsToolStripMenuItem.Click
        frmSale.MdiParent = Me
        frmSale.Show()

    End Sub

    Private Sub ReceiveDueAmountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveDueAmountToolStripMenuItem.Click
        ' The duecollection handler opens this same form, so change the two handlers together.
        frmBalanceSheet.MdiParent = Me
        frmBalanceSheet.Show()

    End Sub

    Private Sub submitdailyreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitdailyreport.Click

        ' This click sends nothing itself. It only opens frmSync.
        frmSync.MdiParent = Me
        frmSync.Show()

    End Sub

    Private Sub SyncDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncDatabaseToolStripMenuItem.Click
        ' Sync_DB is a different form from frmSync, which submitdailyreport opens, so these two
        ' items lead to separate windows.
        Sync_DB.MdiParent = Me
        Sync_DB.Show()
    End Sub

    Private Sub showreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showreport.Click
        ' The value of PC.Dashboard_URL is handed to the shell, which opens it with whatever
        ' program is registered for it; under Mono on Linux, whose shell opens no address,
        ' xdg-open does that. Nothing here catches a failed launch, so the exception leaves
        ' this click handler.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", PC.Dashboard_URL) Else Process.Start(PC.Dashboard_URL)

    End Sub

    ''' <summary>
    ''' This opens frmSeeReport inside the program, unlike showreport, which hands the dashboard
    ''' address to the system.
    ''' </summary>
    Private Sub SeeReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeeReportsToolStripMenuItem.Click
        frmSeeReport.MdiParent = Me
        frmSeeReport.Show()

    End Sub

    Private Sub DashboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DashboardToolStripMenuItem.Click
        ' The dashboard handler opens this same form, so keep the two handlers alike.
        frmDashboard_01.MdiParent = Me
        frmDashboard_01.Show()

    End Sub

    ''' <summary>
    ''' From here through PatientPaymentsDetailsToolStripMenuItem, thirteen items all open
    ''' frmCommingSoon. They therefore share one window, and a click while it is open makes no
    ''' second copy.
    ''' </summary>
    Private Sub DrugStockBalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugStockBalanceToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    ''' <summary>
    ''' This shares frmCommingSoon with the items around it. Whichever of them was clicked last, the
    ''' same window shows.
    ''' </summary>
    Private Sub LowStockDrugsReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowStockDrugsReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub ExpireInCurrentMonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpireInCurrentMonthToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    ''' <summary>
    ''' Giving one of these items its own form means changing only its handler. The other items keep
    ''' frmCommingSoon.
    ''' </summary>
    Private Sub DrugsExpireInNextMonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsExpireInNextMonthToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub DrugsExpireAfter1MonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsExpireAfter1MonthToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub DrugsExpireAfter2MonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsExpireAfter2MonthToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    ''' <summary>
    ''' The lens, frame and miscellaneous stock reports also lead only to frmCommingSoon for now,
    ''' like the drug reports above.
    ''' </summary>
    Private Sub LensStockReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LensStockReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub LowLensStockBalanceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowLensStockBalanceReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub FrameStockBalanceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameStockBalanceReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub LowFrameStockReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowFrameStockReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub MiscellaneousStockBalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscellaneousStockBalanceToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub LowMiscellaneousStockReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowMiscellaneousStockReportToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    ''' <summary>
    ''' This is the last of the thirteen items that open frmCommingSoon.
    ''' </summary>
    Private Sub PatientPaymentsDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientPaymentsDetailsToolStripMenuItem.Click
        frmCommingSoon.MdiParent = Me
        frmCommingSoon.Show()
    End Sub

    Private Sub BlogCategoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogCategoryToolStripMenuItem.Click
        frmBlogCategory.MdiParent = Me
        frmBlogCategory.Show()

    End Sub

    Private Sub BlogToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogToolStripMenuItem1.Click
        ' BlogContent names the form class, so this uses Visual Basic's default instance of it.
        ' Its Load runs Refresh_LV only when an instance first loads, so clicking again while it
        ' is open does not reload the list; its Refresh button does.
        BlogContent.MdiParent = Me
        BlogContent.Show()
    End Sub

    Private Sub ot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ot.Click
        ' The OT item opens frmDoctorOT_02, which no other item uses.
        frmDoctorOT_02.MdiParent = Me
        frmDoctorOT_02.Show()
    End Sub

    Private Sub PDFMargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFMargeToolStripMenuItem.Click
        ' PDFMargeToolStripMenuItem and PDFJoinerToolStripMenuItem both open addpdf, so either
        ' item leads to the same single window.
        addpdf.MdiParent = Me
        addpdf.Show()

    End Sub

    Private Sub PDFJoinerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFJoinerToolStripMenuItem.Click
        ' This is the same addpdf window as the PDFMarge item. If that form changes, both menu
        ' entries change with it.
        addpdf.MdiParent = Me
        addpdf.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' ToolStripMenuItem7 and ToolStripMenuItem8 have only generated names. Their Handles
        ' clauses alone link them to frmExcuteQuery and frmRecoverPenDrive.
        frmExcuteQuery.MdiParent = Me
        frmExcuteQuery.Show()

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        frmRecoverPenDrive.MdiParent = Me
        frmRecoverPenDrive.Show()
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' The shell resolves the system's calculator through the system path: "calc", or the X
        ' calculator "xcalc" on Linux. A failed launch is not caught here either.
        Process.Start(If(Environment.OSVersion.Platform = PlatformID.Unix, "xcalc", "calc"))
    End Sub

    Private Sub HindiTypingTutorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HindiTypingTutorToolStripMenuItem.Click
        ' The Hindi and Bengali typing tutors are separate forms, frmHindiTutor and
        ' frmBenglaTutor, so each is opened and closed on its own.
        frmHindiTutor.MdiParent = Me
        frmHindiTutor.Show()
    End Sub

    Private Sub BengaliTypingTutorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BengaliTypingTutorToolStripMenuItem.Click
        frmBenglaTutor.MdiParent = Me
        frmBenglaTutor.Show()
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        ' Adding an employee opens frmAddEmployee as a child window, like the other data-entry
        ' screens.
        frmAddEmployee.MdiParent = Me
        frmAddEmployee.Show()
    End Sub

    Private Sub ReportMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportMSToolStripMenuItem.Click
        ' ReportMSToolStripMenuItem opens frmtest, which no other item uses.
        frmtest.MdiParent = Me
        frmtest.Show()
    End Sub


    Private Sub UpdateReportHeaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateReportHeaderToolStripMenuItem.Click
        ' UpdateReportHeaderToolStripMenuItem1 opens this same window, so edit both handlers
        ' together.
        frmReportHeader.MdiParent = Me
        frmReportHeader.Show()
    End Sub

    Private Sub duecollection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duecollection.Click
        ' This opens the same form as ReceiveDueAmountToolStripMenuItem, so keep the two handlers
        ' in step.
        frmBalanceSheet.MdiParent = Me
        frmBalanceSheet.Show()
    End Sub

    Private Sub dashboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dashboard.Click
        ' This opens the same form as DashboardToolStripMenuItem, so keep the two handlers alike.
        frmDashboard_01.MdiParent = Me
        frmDashboard_01.Show()
    End Sub

    Private Sub GetTableIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetTableIDToolStripMenuItem.Click
        ' GetTableIDToolStripMenuItem opens frmGetColID. The menu name and the form name differ,
        ' so search for both.
        frmGetColID.MdiParent = Me
        frmGetColID.Show()
    End Sub

    Private Sub DrugsStockBalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugsStockBalanceToolStripMenuItem.Click
        ' DrugsStockBalanceToolStripMenuItem, with an s, opens frmDrugsBatch.
        ' DrugStockBalanceToolStripMenuItem above opens frmCommingSoon instead, and the two names
        ' are easy to mix up.
        frmDrugsBatch.MdiParent = Me
        frmDrugsBatch.Show()
    End Sub

    Private Sub CheckForUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem.Click
        ' This only opens frmUpdateCheck. No check for updates runs in this handler.
        frmUpdateCheck.MdiParent = Me
        frmUpdateCheck.Show()
    End Sub

    Private Sub DeleteDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteDatabaseToolStripMenuItem.Click
        ' Despite the menu item's name, this click deletes nothing itself. It only opens
        ' frmDBUtility.
        frmDBUtility.MdiParent = Me
        frmDBUtility.Show()
    End Sub

    Private Sub UpdateReportHeaderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateReportHeaderToolStripMenuItem1.Click
        ' This opens the same window as UpdateReportHeaderToolStripMenuItem, so edit both handlers
        ' together.
        frmReportHeader.MdiParent = Me
        frmReportHeader.Show()
    End Sub

    Private Sub ObtainNewLicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObtainNewLicenseToolStripMenuItem.Click
        ' This click only opens frmObtainKey. No license work runs in this handler.
        frmObtainKey.MdiParent = Me
        frmObtainKey.Show()
    End Sub
    Private Sub ExistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExistToolStripMenuItem.Click
        ' Application.Exit raises FormClosing on every open form, MDI children included. Any of
        ' them can cancel, so the program can keep running after this call.
        Application.Exit()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        frmAbout.MdiParent = Me
        ' frmAbout opens as a child window through Show, not as a modal dialog, so the rest of the
        ' program stays usable while it is open.
        frmAbout.Show()

    End Sub
End Class
