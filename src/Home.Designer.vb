Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.reception = New System.Windows.Forms.ToolStripButton()
        Me.optometrist = New System.Windows.Forms.ToolStripButton()
        Me.doctor = New System.Windows.Forms.ToolStripButton()
        Me.otcounselling = New System.Windows.Forms.ToolStripButton()
        Me.optical = New System.Windows.Forms.ToolStripButton()
        Me.ot = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.billing = New System.Windows.Forms.ToolStripButton()
        Me.duecollection = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.dashboard = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropDownListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AreaLocalityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlanOfSurgeryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OTStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SurgicalProcedureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdviceListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddEmailListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeAttendanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientFollowupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyTimesheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoleManagmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManagmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToDoListAssignATaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeetingDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.accounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsuranceTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsurancePolicyTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsuranceCompanyListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientInsuranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyExpensesRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyExpensesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PharmacyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsManufacturerCompanyListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsStockBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsPriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsUseWithPackagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseDrugsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddLensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddLensDiopterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LensStockEntryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LensPriceListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseLensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameFilterOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameStockEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FramePriceListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseFrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscellaneousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddMiscellaneousItemsListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscellaneousItemPriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseMiscellaneousItemsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiveDueAmountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.submitdailyreport = New System.Windows.Forms.ToolStripMenuItem()
        Me.showreport = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeeReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SyncDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PharmacyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugStockBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowStockDrugsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpireInCurrentMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsExpireInNextMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsExpireAfter1MonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrugsExpireAfter2MonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LensToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LensStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowLensStockBalanceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameStockBalanceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowFrameStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscellaneousToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscellaneousStockBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowMiscellaneousStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientPaymentsDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeesPerformanceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorsPatientCountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabTechnicianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDFMargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDFJoinerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetTableIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HindiTypingTutorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BengaliTypingTutorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuggestionFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Release10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBUtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateReportHeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObtainNewLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingMedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateReportHeaderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(857, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(120, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(809, 14)
        Me.ToolStripStatusLabel1.Text = "EYE Hospital Management System V1.0 .       Developed by : Norvevel IT Solutio" & _
            "n ( 12 Sample Street, Exampleville - 1 )"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.Color.Crimson
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.reception, Me.optometrist, Me.doctor, Me.otcounselling, Me.optical, Me.ot, Me.ToolStripSeparator2, Me.billing, Me.duecollection, Me.ToolStripSeparator3, Me.dashboard})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(857, 38)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'reception
        '
        Me.reception.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.reception.ForeColor = System.Drawing.Color.White
        Me.reception.Image = My.Resources.Resources.alteros
        Me.reception.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.reception.Name = "reception"
        Me.reception.Size = New System.Drawing.Size(112, 35)
        Me.reception.Text = "Step I - Reception"
        Me.reception.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'optometrist
        '
        Me.optometrist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.optometrist.ForeColor = System.Drawing.Color.White
        Me.optometrist.Image = My.Resources.Resources.alteros
        Me.optometrist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.optometrist.Name = "optometrist"
        Me.optometrist.Size = New System.Drawing.Size(128, 35)
        Me.optometrist.Text = "Step II - Optometrist"
        Me.optometrist.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'doctor
        '
        Me.doctor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.doctor.ForeColor = System.Drawing.Color.White
        Me.doctor.Image = My.Resources.Resources.alteros
        Me.doctor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.doctor.Name = "doctor"
        Me.doctor.Size = New System.Drawing.Size(102, 35)
        Me.doctor.Text = "Step III - Doctor"
        Me.doctor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.doctor.ToolTipText = "Step III - Doctor"
        '
        'otcounselling
        '
        Me.otcounselling.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.otcounselling.ForeColor = System.Drawing.Color.White
        Me.otcounselling.Image = My.Resources.Resources.alteros
        Me.otcounselling.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.otcounselling.Name = "otcounselling"
        Me.otcounselling.Size = New System.Drawing.Size(145, 35)
        Me.otcounselling.Text = "Step IV - OT Counselling"
        Me.otcounselling.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.otcounselling.ToolTipText = "Step IV - OT Counselling"
        '
        'optical
        '
        Me.optical.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.optical.ForeColor = System.Drawing.Color.White
        Me.optical.Image = My.Resources.Resources.alteros
        Me.optical.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.optical.Name = "optical"
        Me.optical.Size = New System.Drawing.Size(98, 35)
        Me.optical.Text = "Step V - Optical"
        Me.optical.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.optical.ToolTipText = "Step IV - Optical"
        '
        'ot
        '
        Me.ot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ot.ForeColor = System.Drawing.Color.White
        Me.ot.Image = My.Resources.Resources.alteros
        Me.ot.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ot.Name = "ot"
        Me.ot.Size = New System.Drawing.Size(118, 35)
        Me.ot.Text = "Step VI - Discharge"
        Me.ot.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ot.ToolTipText = "Step VII - OT"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'billing
        '
        Me.billing.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.billing.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.billing.ForeColor = System.Drawing.Color.Black
        Me.billing.Image = My.Resources.Resources.alteros
        Me.billing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.billing.Name = "billing"
        Me.billing.Size = New System.Drawing.Size(45, 35)
        Me.billing.Text = "Billing"
        Me.billing.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'duecollection
        '
        Me.duecollection.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.duecollection.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.duecollection.ForeColor = System.Drawing.Color.Black
        Me.duecollection.Image = My.Resources.Resources.alteros
        Me.duecollection.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.duecollection.Name = "duecollection"
        Me.duecollection.Size = New System.Drawing.Size(92, 35)
        Me.duecollection.Text = "Due Collection"
        Me.duecollection.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 38)
        '
        'dashboard
        '
        Me.dashboard.BackColor = System.Drawing.Color.Gold
        Me.dashboard.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.dashboard.ForeColor = System.Drawing.Color.Black
        Me.dashboard.Image = My.Resources.Resources.alteros
        Me.dashboard.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.dashboard.Name = "dashboard"
        Me.dashboard.Size = New System.Drawing.Size(70, 35)
        Me.dashboard.Text = "Dashboard"
        Me.dashboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.bottom_bg1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem, Me.ReceptionToolStripMenuItem, Me.AdministrationToolStripMenuItem, Me.accounts, Me.InventoryToolStripMenuItem, Me.ReportToolStripMenuItem, Me.LabTechnicianToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpSupportToolStripMenuItem, Me.TestToolStripMenuItem, Me.TrainingMedeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(857, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DropDownListToolStripMenuItem, Me.AddEmailListToolStripMenuItem, Me.AddToolStripMenuItem, Me.ExistToolStripMenuItem})
        Me.MasterToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'DropDownListToolStripMenuItem
        '
        Me.DropDownListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreaLocalityToolStripMenuItem, Me.PatientTypeToolStripMenuItem, Me.ServiceListToolStripMenuItem, Me.PlanOfSurgeryToolStripMenuItem, Me.ToolStripMenuItem2, Me.OTStatusToolStripMenuItem, Me.PaymentModeToolStripMenuItem, Me.SurgicalProcedureToolStripMenuItem, Me.AdviceListsToolStripMenuItem})
        Me.DropDownListToolStripMenuItem.Name = "DropDownListToolStripMenuItem"
        Me.DropDownListToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.DropDownListToolStripMenuItem.Text = "Drop Down List"
        '
        'AreaLocalityToolStripMenuItem
        '
        Me.AreaLocalityToolStripMenuItem.Name = "AreaLocalityToolStripMenuItem"
        Me.AreaLocalityToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AreaLocalityToolStripMenuItem.Text = "Area / Locality"
        '
        'PatientTypeToolStripMenuItem
        '
        Me.PatientTypeToolStripMenuItem.Name = "PatientTypeToolStripMenuItem"
        Me.PatientTypeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientTypeToolStripMenuItem.Text = "Patient Type"
        '
        'ServiceListToolStripMenuItem
        '
        Me.ServiceListToolStripMenuItem.Name = "ServiceListToolStripMenuItem"
        Me.ServiceListToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ServiceListToolStripMenuItem.Text = "Service List"
        '
        'PlanOfSurgeryToolStripMenuItem
        '
        Me.PlanOfSurgeryToolStripMenuItem.Name = "PlanOfSurgeryToolStripMenuItem"
        Me.PlanOfSurgeryToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PlanOfSurgeryToolStripMenuItem.Text = "Package List"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem2.Text = "Unit of Measurment"
        '
        'OTStatusToolStripMenuItem
        '
        Me.OTStatusToolStripMenuItem.Name = "OTStatusToolStripMenuItem"
        Me.OTStatusToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OTStatusToolStripMenuItem.Text = "OT Status"
        '
        'PaymentModeToolStripMenuItem
        '
        Me.PaymentModeToolStripMenuItem.Name = "PaymentModeToolStripMenuItem"
        Me.PaymentModeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PaymentModeToolStripMenuItem.Text = "Payment Mode"
        '
        'SurgicalProcedureToolStripMenuItem
        '
        Me.SurgicalProcedureToolStripMenuItem.Name = "SurgicalProcedureToolStripMenuItem"
        Me.SurgicalProcedureToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SurgicalProcedureToolStripMenuItem.Text = "Surgical Procedure"
        '
        'AdviceListsToolStripMenuItem
        '
        Me.AdviceListsToolStripMenuItem.Name = "AdviceListsToolStripMenuItem"
        Me.AdviceListsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AdviceListsToolStripMenuItem.Text = "Advice Lists"
        '
        'AddEmailListToolStripMenuItem
        '
        Me.AddEmailListToolStripMenuItem.Name = "AddEmailListToolStripMenuItem"
        Me.AddEmailListToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddEmailListToolStripMenuItem.Text = "Add Email List"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddToolStripMenuItem.Text = "Add Employee"
        '
        'ExistToolStripMenuItem
        '
        Me.ExistToolStripMenuItem.Name = "ExistToolStripMenuItem"
        Me.ExistToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ExistToolStripMenuItem.Text = "Exist"
        '
        'ReceptionToolStripMenuItem
        '
        Me.ReceptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientEntryToolStripMenuItem, Me.EmployeeAttendanceToolStripMenuItem, Me.PatientFollowupToolStripMenuItem, Me.DailyTimesheetToolStripMenuItem})
        Me.ReceptionToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ReceptionToolStripMenuItem.Name = "ReceptionToolStripMenuItem"
        Me.ReceptionToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ReceptionToolStripMenuItem.Text = "Reception"
        '
        'PatientEntryToolStripMenuItem
        '
        Me.PatientEntryToolStripMenuItem.Name = "PatientEntryToolStripMenuItem"
        Me.PatientEntryToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.PatientEntryToolStripMenuItem.Text = "Patient Entry"
        '
        'EmployeeAttendanceToolStripMenuItem
        '
        Me.EmployeeAttendanceToolStripMenuItem.Name = "EmployeeAttendanceToolStripMenuItem"
        Me.EmployeeAttendanceToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.EmployeeAttendanceToolStripMenuItem.Text = "Employee Attendance"
        '
        'PatientFollowupToolStripMenuItem
        '
        Me.PatientFollowupToolStripMenuItem.Name = "PatientFollowupToolStripMenuItem"
        Me.PatientFollowupToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.PatientFollowupToolStripMenuItem.Text = "Patient Followup"
        '
        'DailyTimesheetToolStripMenuItem
        '
        Me.DailyTimesheetToolStripMenuItem.Name = "DailyTimesheetToolStripMenuItem"
        Me.DailyTimesheetToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DailyTimesheetToolStripMenuItem.Text = "Daily Timesheet"
        '
        'AdministrationToolStripMenuItem
        '
        Me.AdministrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoleManagmentToolStripMenuItem, Me.UserManagmentToolStripMenuItem, Me.ToDoListAssignATaskToolStripMenuItem, Me.MeetingDetailsToolStripMenuItem})
        Me.AdministrationToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.AdministrationToolStripMenuItem.Name = "AdministrationToolStripMenuItem"
        Me.AdministrationToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.AdministrationToolStripMenuItem.Text = "Administration"
        '
        'RoleManagmentToolStripMenuItem
        '
        Me.RoleManagmentToolStripMenuItem.Name = "RoleManagmentToolStripMenuItem"
        Me.RoleManagmentToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RoleManagmentToolStripMenuItem.Text = "Role Managment"
        '
        'UserManagmentToolStripMenuItem
        '
        Me.UserManagmentToolStripMenuItem.Name = "UserManagmentToolStripMenuItem"
        Me.UserManagmentToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.UserManagmentToolStripMenuItem.Text = "User Managment"
        '
        'ToDoListAssignATaskToolStripMenuItem
        '
        Me.ToDoListAssignATaskToolStripMenuItem.Name = "ToDoListAssignATaskToolStripMenuItem"
        Me.ToDoListAssignATaskToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ToDoListAssignATaskToolStripMenuItem.Text = "To Do List - Assign a Task"
        '
        'MeetingDetailsToolStripMenuItem
        '
        Me.MeetingDetailsToolStripMenuItem.Name = "MeetingDetailsToolStripMenuItem"
        Me.MeetingDetailsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.MeetingDetailsToolStripMenuItem.Text = "Meeting Details"
        '
        'accounts
        '
        Me.accounts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountHeadToolStripMenuItem, Me.ToolStripMenuItem5, Me.DailyExpensesRecordToolStripMenuItem})
        Me.accounts.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.accounts.Name = "accounts"
        Me.accounts.Size = New System.Drawing.Size(69, 20)
        Me.accounts.Text = "Accounts"
        '
        'AccountHeadToolStripMenuItem
        '
        Me.AccountHeadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodeGroupToolStripMenuItem, Me.ExpensesToolStripMenuItem1})
        Me.AccountHeadToolStripMenuItem.Name = "AccountHeadToolStripMenuItem"
        Me.AccountHeadToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.AccountHeadToolStripMenuItem.Text = "Accounts Head"
        '
        'CodeGroupToolStripMenuItem
        '
        Me.CodeGroupToolStripMenuItem.Name = "CodeGroupToolStripMenuItem"
        Me.CodeGroupToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CodeGroupToolStripMenuItem.Text = "Code Group Lists"
        '
        'ExpensesToolStripMenuItem1
        '
        Me.ExpensesToolStripMenuItem1.Name = "ExpensesToolStripMenuItem1"
        Me.ExpensesToolStripMenuItem1.Size = New System.Drawing.Size(164, 22)
        Me.ExpensesToolStripMenuItem1.Text = "Expenses Details"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsuranceTypeToolStripMenuItem, Me.InsurancePolicyTypeToolStripMenuItem, Me.InsuranceCompanyListsToolStripMenuItem, Me.PatientInsuranceToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripMenuItem5.Text = "Insurance"
        '
        'InsuranceTypeToolStripMenuItem
        '
        Me.InsuranceTypeToolStripMenuItem.Name = "InsuranceTypeToolStripMenuItem"
        Me.InsuranceTypeToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.InsuranceTypeToolStripMenuItem.Text = "Insurance Type"
        '
        'InsurancePolicyTypeToolStripMenuItem
        '
        Me.InsurancePolicyTypeToolStripMenuItem.Name = "InsurancePolicyTypeToolStripMenuItem"
        Me.InsurancePolicyTypeToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.InsurancePolicyTypeToolStripMenuItem.Text = "Insurance Policy Type"
        '
        'InsuranceCompanyListsToolStripMenuItem
        '
        Me.InsuranceCompanyListsToolStripMenuItem.Name = "InsuranceCompanyListsToolStripMenuItem"
        Me.InsuranceCompanyListsToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.InsuranceCompanyListsToolStripMenuItem.Text = "Insurance Company Lists"
        '
        'PatientInsuranceToolStripMenuItem
        '
        Me.PatientInsuranceToolStripMenuItem.Name = "PatientInsuranceToolStripMenuItem"
        Me.PatientInsuranceToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PatientInsuranceToolStripMenuItem.Text = "Patient Insurance Details"
        '
        'DailyExpensesRecordToolStripMenuItem
        '
        Me.DailyExpensesRecordToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailyExpensesListToolStripMenuItem, Me.ExpensesToolStripMenuItem2})
        Me.DailyExpensesRecordToolStripMenuItem.Name = "DailyExpensesRecordToolStripMenuItem"
        Me.DailyExpensesRecordToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DailyExpensesRecordToolStripMenuItem.Text = "Daily Expenses Record"
        '
        'DailyExpensesListToolStripMenuItem
        '
        Me.DailyExpensesListToolStripMenuItem.Name = "DailyExpensesListToolStripMenuItem"
        Me.DailyExpensesListToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DailyExpensesListToolStripMenuItem.Text = "Daily Expenses List"
        '
        'ExpensesToolStripMenuItem2
        '
        Me.ExpensesToolStripMenuItem2.Name = "ExpensesToolStripMenuItem2"
        Me.ExpensesToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.ExpensesToolStripMenuItem2.Text = "Expenses Details"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PharmacyToolStripMenuItem1, Me.OpticalToolStripMenuItem, Me.MiscellaneousToolStripMenuItem, Me.SaleProductsToolStripMenuItem, Me.ReceiveDueAmountToolStripMenuItem})
        Me.InventoryToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.InventoryToolStripMenuItem.Text = "Inventory"
        '
        'PharmacyToolStripMenuItem1
        '
        Me.PharmacyToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrugsListToolStripMenuItem1, Me.DrugsManufacturerCompanyListToolStripMenuItem1, Me.DrugsStockBalanceToolStripMenuItem, Me.DrugsPriceToolStripMenuItem, Me.DrugsUseWithPackagesToolStripMenuItem, Me.PurchaseDrugsToolStripMenuItem})
        Me.PharmacyToolStripMenuItem1.Name = "PharmacyToolStripMenuItem1"
        Me.PharmacyToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.PharmacyToolStripMenuItem1.Text = "Pharmacy"
        '
        'DrugsListToolStripMenuItem1
        '
        Me.DrugsListToolStripMenuItem1.Name = "DrugsListToolStripMenuItem1"
        Me.DrugsListToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.DrugsListToolStripMenuItem1.Text = "Drugs List"
        '
        'DrugsManufacturerCompanyListToolStripMenuItem1
        '
        Me.DrugsManufacturerCompanyListToolStripMenuItem1.Name = "DrugsManufacturerCompanyListToolStripMenuItem1"
        Me.DrugsManufacturerCompanyListToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.DrugsManufacturerCompanyListToolStripMenuItem1.Text = "Manufacturer Company List"
        '
        'DrugsStockBalanceToolStripMenuItem
        '
        Me.DrugsStockBalanceToolStripMenuItem.Name = "DrugsStockBalanceToolStripMenuItem"
        Me.DrugsStockBalanceToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DrugsStockBalanceToolStripMenuItem.Text = "Drugs Stock Balance"
        '
        'DrugsPriceToolStripMenuItem
        '
        Me.DrugsPriceToolStripMenuItem.Name = "DrugsPriceToolStripMenuItem"
        Me.DrugsPriceToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DrugsPriceToolStripMenuItem.Text = "Drugs Price List"
        '
        'DrugsUseWithPackagesToolStripMenuItem
        '
        Me.DrugsUseWithPackagesToolStripMenuItem.Name = "DrugsUseWithPackagesToolStripMenuItem"
        Me.DrugsUseWithPackagesToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DrugsUseWithPackagesToolStripMenuItem.Text = "Drugs Use With Packages"
        '
        'PurchaseDrugsToolStripMenuItem
        '
        Me.PurchaseDrugsToolStripMenuItem.Name = "PurchaseDrugsToolStripMenuItem"
        Me.PurchaseDrugsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PurchaseDrugsToolStripMenuItem.Text = "Purchase Drugs"
        '
        'OpticalToolStripMenuItem
        '
        Me.OpticalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LensToolStripMenuItem, Me.FrameToolStripMenuItem})
        Me.OpticalToolStripMenuItem.Name = "OpticalToolStripMenuItem"
        Me.OpticalToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpticalToolStripMenuItem.Text = "Optical"
        '
        'LensToolStripMenuItem
        '
        Me.LensToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLensToolStripMenuItem, Me.AddLensDiopterToolStripMenuItem, Me.LensStockEntryToolStripMenuItem1, Me.LensPriceListToolStripMenuItem1, Me.PurchaseLensToolStripMenuItem})
        Me.LensToolStripMenuItem.Name = "LensToolStripMenuItem"
        Me.LensToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.LensToolStripMenuItem.Text = "Lens"
        '
        'AddLensToolStripMenuItem
        '
        Me.AddLensToolStripMenuItem.Name = "AddLensToolStripMenuItem"
        Me.AddLensToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AddLensToolStripMenuItem.Text = "Add Lens"
        '
        'AddLensDiopterToolStripMenuItem
        '
        Me.AddLensDiopterToolStripMenuItem.Name = "AddLensDiopterToolStripMenuItem"
        Me.AddLensDiopterToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AddLensDiopterToolStripMenuItem.Text = "Add Lens Diopter"
        '
        'LensStockEntryToolStripMenuItem1
        '
        Me.LensStockEntryToolStripMenuItem1.Name = "LensStockEntryToolStripMenuItem1"
        Me.LensStockEntryToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.LensStockEntryToolStripMenuItem1.Text = "Lens Stock Entry"
        '
        'LensPriceListToolStripMenuItem1
        '
        Me.LensPriceListToolStripMenuItem1.Name = "LensPriceListToolStripMenuItem1"
        Me.LensPriceListToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.LensPriceListToolStripMenuItem1.Text = "Lens Price List"
        '
        'PurchaseLensToolStripMenuItem
        '
        Me.PurchaseLensToolStripMenuItem.Name = "PurchaseLensToolStripMenuItem"
        Me.PurchaseLensToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PurchaseLensToolStripMenuItem.Text = "Purchase Lens"
        '
        'FrameToolStripMenuItem
        '
        Me.FrameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFrameToolStripMenuItem, Me.FrameFilterOptionsToolStripMenuItem, Me.FrameStockEntryToolStripMenuItem, Me.FramePriceListToolStripMenuItem, Me.PurchaseFrameToolStripMenuItem})
        Me.FrameToolStripMenuItem.Name = "FrameToolStripMenuItem"
        Me.FrameToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.FrameToolStripMenuItem.Text = "Frame"
        '
        'AddFrameToolStripMenuItem
        '
        Me.AddFrameToolStripMenuItem.Name = "AddFrameToolStripMenuItem"
        Me.AddFrameToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AddFrameToolStripMenuItem.Text = "Add Frame"
        '
        'FrameFilterOptionsToolStripMenuItem
        '
        Me.FrameFilterOptionsToolStripMenuItem.Name = "FrameFilterOptionsToolStripMenuItem"
        Me.FrameFilterOptionsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.FrameFilterOptionsToolStripMenuItem.Text = "Frame Filter Options"
        '
        'FrameStockEntryToolStripMenuItem
        '
        Me.FrameStockEntryToolStripMenuItem.Name = "FrameStockEntryToolStripMenuItem"
        Me.FrameStockEntryToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.FrameStockEntryToolStripMenuItem.Text = "Frame Stock Entry"
        '
        'FramePriceListToolStripMenuItem
        '
        Me.FramePriceListToolStripMenuItem.Name = "FramePriceListToolStripMenuItem"
        Me.FramePriceListToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.FramePriceListToolStripMenuItem.Text = "Frame Price List"
        '
        'PurchaseFrameToolStripMenuItem
        '
        Me.PurchaseFrameToolStripMenuItem.Name = "PurchaseFrameToolStripMenuItem"
        Me.PurchaseFrameToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PurchaseFrameToolStripMenuItem.Text = "Purchase Frame"
        '
        'MiscellaneousToolStripMenuItem
        '
        Me.MiscellaneousToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddMiscellaneousItemsListToolStripMenuItem1, Me.ToolStripMenuItem4, Me.MiscellaneousItemPriceToolStripMenuItem, Me.PurchaseMiscellaneousItemsToolStripMenuItem1})
        Me.MiscellaneousToolStripMenuItem.Name = "MiscellaneousToolStripMenuItem"
        Me.MiscellaneousToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MiscellaneousToolStripMenuItem.Text = "Miscellaneous"
        '
        'AddMiscellaneousItemsListToolStripMenuItem1
        '
        Me.AddMiscellaneousItemsListToolStripMenuItem1.Name = "AddMiscellaneousItemsListToolStripMenuItem1"
        Me.AddMiscellaneousItemsListToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.AddMiscellaneousItemsListToolStripMenuItem1.Text = "Add Miscellaneous Items List"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem4.Text = "Miscellaneous Stock Entry"
        '
        'MiscellaneousItemPriceToolStripMenuItem
        '
        Me.MiscellaneousItemPriceToolStripMenuItem.Name = "MiscellaneousItemPriceToolStripMenuItem"
        Me.MiscellaneousItemPriceToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.MiscellaneousItemPriceToolStripMenuItem.Text = "Miscellaneous Item Price"
        '
        'PurchaseMiscellaneousItemsToolStripMenuItem1
        '
        Me.PurchaseMiscellaneousItemsToolStripMenuItem1.Name = "PurchaseMiscellaneousItemsToolStripMenuItem1"
        Me.PurchaseMiscellaneousItemsToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.PurchaseMiscellaneousItemsToolStripMenuItem1.Text = "Purchase Miscellaneous Items"
        '
        'SaleProductsToolStripMenuItem
        '
        Me.SaleProductsToolStripMenuItem.Name = "SaleProductsToolStripMenuItem"
        Me.SaleProductsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaleProductsToolStripMenuItem.Text = "Sale Products"
        '
        'ReceiveDueAmountToolStripMenuItem
        '
        Me.ReceiveDueAmountToolStripMenuItem.Name = "ReceiveDueAmountToolStripMenuItem"
        Me.ReceiveDueAmountToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ReceiveDueAmountToolStripMenuItem.Text = "Due Collection"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.submitdailyreport, Me.showreport, Me.SeeReportsToolStripMenuItem, Me.DashboardToolStripMenuItem, Me.SyncDatabaseToolStripMenuItem, Me.InventoryToolStripMenuItem1, Me.ToolStripMenuItem3, Me.EmployeesPerformanceReportToolStripMenuItem})
        Me.ReportToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'submitdailyreport
        '
        Me.submitdailyreport.Name = "submitdailyreport"
        Me.submitdailyreport.Size = New System.Drawing.Size(240, 22)
        Me.submitdailyreport.Text = "Send Daily Report"
        Me.submitdailyreport.Visible = False
        '
        'showreport
        '
        Me.showreport.Name = "showreport"
        Me.showreport.Size = New System.Drawing.Size(240, 22)
        Me.showreport.Text = "Show Online Reports"
        Me.showreport.Visible = False
        '
        'SeeReportsToolStripMenuItem
        '
        Me.SeeReportsToolStripMenuItem.Name = "SeeReportsToolStripMenuItem"
        Me.SeeReportsToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.SeeReportsToolStripMenuItem.Text = "Print Reports"
        '
        'DashboardToolStripMenuItem
        '
        Me.DashboardToolStripMenuItem.Name = "DashboardToolStripMenuItem"
        Me.DashboardToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.DashboardToolStripMenuItem.Text = "Dashboard"
        '
        'SyncDatabaseToolStripMenuItem
        '
        Me.SyncDatabaseToolStripMenuItem.Name = "SyncDatabaseToolStripMenuItem"
        Me.SyncDatabaseToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.SyncDatabaseToolStripMenuItem.Text = "Sync Database"
        Me.SyncDatabaseToolStripMenuItem.Visible = False
        '
        'InventoryToolStripMenuItem1
        '
        Me.InventoryToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PharmacyToolStripMenuItem, Me.LensToolStripMenuItem1, Me.FrameToolStripMenuItem1, Me.MiscellaneousToolStripMenuItem1})
        Me.InventoryToolStripMenuItem1.Name = "InventoryToolStripMenuItem1"
        Me.InventoryToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.InventoryToolStripMenuItem1.Text = "Inventory Report"
        '
        'PharmacyToolStripMenuItem
        '
        Me.PharmacyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrugStockBalanceToolStripMenuItem, Me.LowStockDrugsReportToolStripMenuItem, Me.ExpireInCurrentMonthToolStripMenuItem, Me.DrugsExpireInNextMonthToolStripMenuItem, Me.DrugsExpireAfter1MonthToolStripMenuItem, Me.DrugsExpireAfter2MonthToolStripMenuItem})
        Me.PharmacyToolStripMenuItem.Name = "PharmacyToolStripMenuItem"
        Me.PharmacyToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.PharmacyToolStripMenuItem.Text = "Drugs"
        '
        'DrugStockBalanceToolStripMenuItem
        '
        Me.DrugStockBalanceToolStripMenuItem.Name = "DrugStockBalanceToolStripMenuItem"
        Me.DrugStockBalanceToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.DrugStockBalanceToolStripMenuItem.Text = "Drug Stock Balance"
        '
        'LowStockDrugsReportToolStripMenuItem
        '
        Me.LowStockDrugsReportToolStripMenuItem.Name = "LowStockDrugsReportToolStripMenuItem"
        Me.LowStockDrugsReportToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.LowStockDrugsReportToolStripMenuItem.Text = "Low Stock Drugs Report"
        '
        'ExpireInCurrentMonthToolStripMenuItem
        '
        Me.ExpireInCurrentMonthToolStripMenuItem.Name = "ExpireInCurrentMonthToolStripMenuItem"
        Me.ExpireInCurrentMonthToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.ExpireInCurrentMonthToolStripMenuItem.Text = "Drugs Expire in Current Month"
        '
        'DrugsExpireInNextMonthToolStripMenuItem
        '
        Me.DrugsExpireInNextMonthToolStripMenuItem.Name = "DrugsExpireInNextMonthToolStripMenuItem"
        Me.DrugsExpireInNextMonthToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.DrugsExpireInNextMonthToolStripMenuItem.Text = "Drugs Expire in Next Month"
        '
        'DrugsExpireAfter1MonthToolStripMenuItem
        '
        Me.DrugsExpireAfter1MonthToolStripMenuItem.Name = "DrugsExpireAfter1MonthToolStripMenuItem"
        Me.DrugsExpireAfter1MonthToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.DrugsExpireAfter1MonthToolStripMenuItem.Text = "Drugs Expire After 1 Month"
        '
        'DrugsExpireAfter2MonthToolStripMenuItem
        '
        Me.DrugsExpireAfter2MonthToolStripMenuItem.Name = "DrugsExpireAfter2MonthToolStripMenuItem"
        Me.DrugsExpireAfter2MonthToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.DrugsExpireAfter2MonthToolStripMenuItem.Text = "Drugs Expire After 2 Month"
        '
        'LensToolStripMenuItem1
        '
        Me.LensToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LensStockReportToolStripMenuItem, Me.LowLensStockBalanceReportToolStripMenuItem})
        Me.LensToolStripMenuItem1.Name = "LensToolStripMenuItem1"
        Me.LensToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.LensToolStripMenuItem1.Text = "Lens"
        '
        'LensStockReportToolStripMenuItem
        '
        Me.LensStockReportToolStripMenuItem.Name = "LensStockReportToolStripMenuItem"
        Me.LensStockReportToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.LensStockReportToolStripMenuItem.Text = "Lens Stock Report"
        '
        'LowLensStockBalanceReportToolStripMenuItem
        '
        Me.LowLensStockBalanceReportToolStripMenuItem.Name = "LowLensStockBalanceReportToolStripMenuItem"
        Me.LowLensStockBalanceReportToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.LowLensStockBalanceReportToolStripMenuItem.Text = "Low Lens Stock Balance Report"
        '
        'FrameToolStripMenuItem1
        '
        Me.FrameToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrameStockBalanceReportToolStripMenuItem, Me.LowFrameStockReportToolStripMenuItem})
        Me.FrameToolStripMenuItem1.Name = "FrameToolStripMenuItem1"
        Me.FrameToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.FrameToolStripMenuItem1.Text = "Frame"
        '
        'FrameStockBalanceReportToolStripMenuItem
        '
        Me.FrameStockBalanceReportToolStripMenuItem.Name = "FrameStockBalanceReportToolStripMenuItem"
        Me.FrameStockBalanceReportToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.FrameStockBalanceReportToolStripMenuItem.Text = "Frame Stock Balance Report"
        '
        'LowFrameStockReportToolStripMenuItem
        '
        Me.LowFrameStockReportToolStripMenuItem.Name = "LowFrameStockReportToolStripMenuItem"
        Me.LowFrameStockReportToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.LowFrameStockReportToolStripMenuItem.Text = "Low Frame Stock Report"
        '
        'MiscellaneousToolStripMenuItem1
        '
        Me.MiscellaneousToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MiscellaneousStockBalanceToolStripMenuItem, Me.LowMiscellaneousStockReportToolStripMenuItem})
        Me.MiscellaneousToolStripMenuItem1.Name = "MiscellaneousToolStripMenuItem1"
        Me.MiscellaneousToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.MiscellaneousToolStripMenuItem1.Text = "Miscellaneous"
        '
        'MiscellaneousStockBalanceToolStripMenuItem
        '
        Me.MiscellaneousStockBalanceToolStripMenuItem.Name = "MiscellaneousStockBalanceToolStripMenuItem"
        Me.MiscellaneousStockBalanceToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.MiscellaneousStockBalanceToolStripMenuItem.Text = "Miscellaneous Stock Balance"
        '
        'LowMiscellaneousStockReportToolStripMenuItem
        '
        Me.LowMiscellaneousStockReportToolStripMenuItem.Name = "LowMiscellaneousStockReportToolStripMenuItem"
        Me.LowMiscellaneousStockReportToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.LowMiscellaneousStockReportToolStripMenuItem.Text = "Low Miscellaneous Stock Report"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientPaymentsDetailsToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(240, 22)
        Me.ToolStripMenuItem3.Text = "Payments"
        '
        'PatientPaymentsDetailsToolStripMenuItem
        '
        Me.PatientPaymentsDetailsToolStripMenuItem.Name = "PatientPaymentsDetailsToolStripMenuItem"
        Me.PatientPaymentsDetailsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PatientPaymentsDetailsToolStripMenuItem.Text = "Invoice Details"
        '
        'EmployeesPerformanceReportToolStripMenuItem
        '
        Me.EmployeesPerformanceReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorsPatientCountToolStripMenuItem})
        Me.EmployeesPerformanceReportToolStripMenuItem.Name = "EmployeesPerformanceReportToolStripMenuItem"
        Me.EmployeesPerformanceReportToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.EmployeesPerformanceReportToolStripMenuItem.Text = "Employees Performance Report"
        Me.EmployeesPerformanceReportToolStripMenuItem.Visible = False
        '
        'DoctorsPatientCountToolStripMenuItem
        '
        Me.DoctorsPatientCountToolStripMenuItem.Name = "DoctorsPatientCountToolStripMenuItem"
        Me.DoctorsPatientCountToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.DoctorsPatientCountToolStripMenuItem.Text = "Doctors Patient Count"
        '
        'LabTechnicianToolStripMenuItem
        '
        Me.LabTechnicianToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebsiteContentsToolStripMenuItem, Me.BlogToolStripMenuItem})
        Me.LabTechnicianToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LabTechnicianToolStripMenuItem.Name = "LabTechnicianToolStripMenuItem"
        Me.LabTechnicianToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.LabTechnicianToolStripMenuItem.Text = "Website"
        Me.LabTechnicianToolStripMenuItem.Visible = False
        '
        'WebsiteContentsToolStripMenuItem
        '
        Me.WebsiteContentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentCategoryToolStripMenuItem, Me.ContentToolStripMenuItem})
        Me.WebsiteContentsToolStripMenuItem.Name = "WebsiteContentsToolStripMenuItem"
        Me.WebsiteContentsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.WebsiteContentsToolStripMenuItem.Text = "Website Contents"
        '
        'ContentCategoryToolStripMenuItem
        '
        Me.ContentCategoryToolStripMenuItem.Name = "ContentCategoryToolStripMenuItem"
        Me.ContentCategoryToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ContentCategoryToolStripMenuItem.Text = "Content Category"
        '
        'ContentToolStripMenuItem
        '
        Me.ContentToolStripMenuItem.Name = "ContentToolStripMenuItem"
        Me.ContentToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ContentToolStripMenuItem.Text = "Content"
        '
        'BlogToolStripMenuItem
        '
        Me.BlogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlogCategoryToolStripMenuItem, Me.BlogToolStripMenuItem1})
        Me.BlogToolStripMenuItem.Name = "BlogToolStripMenuItem"
        Me.BlogToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.BlogToolStripMenuItem.Text = "Blog"
        '
        'BlogCategoryToolStripMenuItem
        '
        Me.BlogCategoryToolStripMenuItem.Name = "BlogCategoryToolStripMenuItem"
        Me.BlogCategoryToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.BlogCategoryToolStripMenuItem.Text = "Blog Category"
        '
        'BlogToolStripMenuItem1
        '
        Me.BlogToolStripMenuItem1.Name = "BlogToolStripMenuItem1"
        Me.BlogToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.BlogToolStripMenuItem1.Text = "Post New Blog"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemInformationToolStripMenuItem, Me.PDFMargeToolStripMenuItem, Me.PDFJoinerToolStripMenuItem, Me.ToolStripMenuItem1, Me.CalculatorToolStripMenuItem, Me.GetTableIDToolStripMenuItem, Me.HindiTypingTutorToolStripMenuItem, Me.BengaliTypingTutorToolStripMenuItem, Me.ToolStripMenuItem8})
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.ToolsToolStripMenuItem.Text = "Utility Softwares"
        '
        'SystemInformationToolStripMenuItem
        '
        Me.SystemInformationToolStripMenuItem.Name = "SystemInformationToolStripMenuItem"
        Me.SystemInformationToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.SystemInformationToolStripMenuItem.Text = "System Information"
        Me.SystemInformationToolStripMenuItem.Visible = False
        '
        'PDFMargeToolStripMenuItem
        '
        Me.PDFMargeToolStripMenuItem.Name = "PDFMargeToolStripMenuItem"
        Me.PDFMargeToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.PDFMargeToolStripMenuItem.Text = "PDF Marge"
        '
        'PDFJoinerToolStripMenuItem
        '
        Me.PDFJoinerToolStripMenuItem.Name = "PDFJoinerToolStripMenuItem"
        Me.PDFJoinerToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.PDFJoinerToolStripMenuItem.Text = "PDF Joiner"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(227, 22)
        Me.ToolStripMenuItem1.Text = "Random Password Generator"
        Me.ToolStripMenuItem1.Visible = False
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'GetTableIDToolStripMenuItem
        '
        Me.GetTableIDToolStripMenuItem.Name = "GetTableIDToolStripMenuItem"
        Me.GetTableIDToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.GetTableIDToolStripMenuItem.Text = "Get Table ID"
        Me.GetTableIDToolStripMenuItem.Visible = False
        '
        'HindiTypingTutorToolStripMenuItem
        '
        Me.HindiTypingTutorToolStripMenuItem.Name = "HindiTypingTutorToolStripMenuItem"
        Me.HindiTypingTutorToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.HindiTypingTutorToolStripMenuItem.Text = "Hindi Typing Tutor"
        '
        'BengaliTypingTutorToolStripMenuItem
        '
        Me.BengaliTypingTutorToolStripMenuItem.Name = "BengaliTypingTutorToolStripMenuItem"
        Me.BengaliTypingTutorToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.BengaliTypingTutorToolStripMenuItem.Text = "Bengali Typing Tutor"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(227, 22)
        Me.ToolStripMenuItem8.Text = "Recover Pen Drive Data"
        '
        'HelpSupportToolStripMenuItem
        '
        Me.HelpSupportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuggestionFeedbackToolStripMenuItem, Me.Release10ToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.AboutToolStripMenuItem, Me.DBUtilityToolStripMenuItem, Me.UpdateReportHeaderToolStripMenuItem, Me.CheckForUpdateToolStripMenuItem, Me.ObtainNewLicenseToolStripMenuItem, Me.AboutToolStripMenuItem1})
        Me.HelpSupportToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.HelpSupportToolStripMenuItem.Name = "HelpSupportToolStripMenuItem"
        Me.HelpSupportToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.HelpSupportToolStripMenuItem.Text = "Help && Support"
        '
        'SuggestionFeedbackToolStripMenuItem
        '
        Me.SuggestionFeedbackToolStripMenuItem.Name = "SuggestionFeedbackToolStripMenuItem"
        Me.SuggestionFeedbackToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SuggestionFeedbackToolStripMenuItem.Text = "Suggestion / Feedback"
        Me.SuggestionFeedbackToolStripMenuItem.Visible = False
        '
        'Release10ToolStripMenuItem
        '
        Me.Release10ToolStripMenuItem.Name = "Release10ToolStripMenuItem"
        Me.Release10ToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.Release10ToolStripMenuItem.Text = "Release 1.0"
        Me.Release10ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem6.Text = "Version Tracking"
        Me.ToolStripMenuItem6.Visible = False
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem7.Text = "Update Database"
        Me.ToolStripMenuItem7.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        Me.AboutToolStripMenuItem.Visible = False
        '
        'DBUtilityToolStripMenuItem
        '
        Me.DBUtilityToolStripMenuItem.Name = "DBUtilityToolStripMenuItem"
        Me.DBUtilityToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DBUtilityToolStripMenuItem.Text = "DB Utility"
        Me.DBUtilityToolStripMenuItem.Visible = False
        '
        'UpdateReportHeaderToolStripMenuItem
        '
        Me.UpdateReportHeaderToolStripMenuItem.Name = "UpdateReportHeaderToolStripMenuItem"
        Me.UpdateReportHeaderToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.UpdateReportHeaderToolStripMenuItem.Text = "Update Report Header"
        Me.UpdateReportHeaderToolStripMenuItem.Visible = False
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check For Update"
        '
        'ObtainNewLicenseToolStripMenuItem
        '
        Me.ObtainNewLicenseToolStripMenuItem.Name = "ObtainNewLicenseToolStripMenuItem"
        Me.ObtainNewLicenseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ObtainNewLicenseToolStripMenuItem.Text = "Obtain New License"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.AboutToolStripMenuItem1.Text = "Active License Info"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReportMSToolStripMenuItem})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.TestToolStripMenuItem.Text = "Test"
        Me.TestToolStripMenuItem.Visible = False
        '
        'ReportMSToolStripMenuItem
        '
        Me.ReportMSToolStripMenuItem.Name = "ReportMSToolStripMenuItem"
        Me.ReportMSToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ReportMSToolStripMenuItem.Text = "ReportMS "
        '
        'TrainingMedeToolStripMenuItem
        '
        Me.TrainingMedeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteDatabaseToolStripMenuItem, Me.UpdateReportHeaderToolStripMenuItem1})
        Me.TrainingMedeToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TrainingMedeToolStripMenuItem.Name = "TrainingMedeToolStripMenuItem"
        Me.TrainingMedeToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.TrainingMedeToolStripMenuItem.Text = "Training Mode"
        '
        'DeleteDatabaseToolStripMenuItem
        '
        Me.DeleteDatabaseToolStripMenuItem.Name = "DeleteDatabaseToolStripMenuItem"
        Me.DeleteDatabaseToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.DeleteDatabaseToolStripMenuItem.Text = "Delete Database"
        '
        'UpdateReportHeaderToolStripMenuItem1
        '
        Me.UpdateReportHeaderToolStripMenuItem1.Name = "UpdateReportHeaderToolStripMenuItem1"
        Me.UpdateReportHeaderToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.UpdateReportHeaderToolStripMenuItem1.Text = "Update Report Header"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.eye_bg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(857, 453)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenvanix Eye Hospital"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
