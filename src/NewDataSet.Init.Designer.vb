Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableb_blog_category = CType(MyBase.Tables("b_blog_category"),b_blog_categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableb_blog_category) Is Nothing) Then
                Me.tableb_blog_category.InitVars
            End If
        End If
        Me.tableb_blog_content = CType(MyBase.Tables("b_blog_content"),b_blog_contentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableb_blog_content) Is Nothing) Then
                Me.tableb_blog_content.InitVars
            End If
        End If
        Me.tablem_ac_head = CType(MyBase.Tables("m_ac_head"),m_ac_headDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ac_head) Is Nothing) Then
                Me.tablem_ac_head.InitVars
            End If
        End If
        Me.tablem_ac_sub_head = CType(MyBase.Tables("m_ac_sub_head"),m_ac_sub_headDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ac_sub_head) Is Nothing) Then
                Me.tablem_ac_sub_head.InitVars
            End If
        End If
        Me.tablem_advice_list = CType(MyBase.Tables("m_advice_list"),m_advice_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_advice_list) Is Nothing) Then
                Me.tablem_advice_list.InitVars
            End If
        End If
        Me.tablem_area = CType(MyBase.Tables("m_area"),m_areaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_area) Is Nothing) Then
                Me.tablem_area.InitVars
            End If
        End If
        Me.tablem_druglists = CType(MyBase.Tables("m_druglists"),m_druglistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_druglists) Is Nothing) Then
                Me.tablem_druglists.InitVars
            End If
        End If
        Me.tablem_email_group = CType(MyBase.Tables("m_email_group"),m_email_groupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_email_group) Is Nothing) Then
                Me.tablem_email_group.InitVars
            End If
        End If
        Me.tablem_expenses = CType(MyBase.Tables("m_expenses"),m_expensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_expenses) Is Nothing) Then
                Me.tablem_expenses.InitVars
            End If
        End If
        Me.tablem_frame_filter = CType(MyBase.Tables("m_frame_filter"),m_frame_filterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_frame_filter) Is Nothing) Then
                Me.tablem_frame_filter.InitVars
            End If
        End If
        Me.tablem_frame_names = CType(MyBase.Tables("m_frame_names"),m_frame_namesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_frame_names) Is Nothing) Then
                Me.tablem_frame_names.InitVars
            End If
        End If
        Me.tablem_ins_company = CType(MyBase.Tables("m_ins_company"),m_ins_companyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ins_company) Is Nothing) Then
                Me.tablem_ins_company.InitVars
            End If
        End If
        Me.tablem_ins_policy_type = CType(MyBase.Tables("m_ins_policy_type"),m_ins_policy_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ins_policy_type) Is Nothing) Then
                Me.tablem_ins_policy_type.InitVars
            End If
        End If
        Me.tablem_ins_type = CType(MyBase.Tables("m_ins_type"),m_ins_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ins_type) Is Nothing) Then
                Me.tablem_ins_type.InitVars
            End If
        End If
        Me.tablem_lens = CType(MyBase.Tables("m_lens"),m_lensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_lens) Is Nothing) Then
                Me.tablem_lens.InitVars
            End If
        End If
        Me.tablem_lens_diopter = CType(MyBase.Tables("m_lens_diopter"),m_lens_diopterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_lens_diopter) Is Nothing) Then
                Me.tablem_lens_diopter.InitVars
            End If
        End If
        Me.tablem_manufacturer_company = CType(MyBase.Tables("m_manufacturer_company"),m_manufacturer_companyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_manufacturer_company) Is Nothing) Then
                Me.tablem_manufacturer_company.InitVars
            End If
        End If
        Me.tablem_medicine_unit = CType(MyBase.Tables("m_medicine_unit"),m_medicine_unitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_medicine_unit) Is Nothing) Then
                Me.tablem_medicine_unit.InitVars
            End If
        End If
        Me.tablem_miscellaneous_group = CType(MyBase.Tables("m_miscellaneous_group"),m_miscellaneous_groupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_miscellaneous_group) Is Nothing) Then
                Me.tablem_miscellaneous_group.InitVars
            End If
        End If
        Me.tablem_miscellaneous_items = CType(MyBase.Tables("m_miscellaneous_items"),m_miscellaneous_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_miscellaneous_items) Is Nothing) Then
                Me.tablem_miscellaneous_items.InitVars
            End If
        End If
        Me.tablem_ot_status = CType(MyBase.Tables("m_ot_status"),m_ot_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_ot_status) Is Nothing) Then
                Me.tablem_ot_status.InitVars
            End If
        End If
        Me.tablem_package_list = CType(MyBase.Tables("m_package_list"),m_package_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_package_list) Is Nothing) Then
                Me.tablem_package_list.InitVars
            End If
        End If
        Me.tablem_package_price = CType(MyBase.Tables("m_package_price"),m_package_priceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_package_price) Is Nothing) Then
                Me.tablem_package_price.InitVars
            End If
        End If
        Me.tablem_patient_type = CType(MyBase.Tables("m_patient_type"),m_patient_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_patient_type) Is Nothing) Then
                Me.tablem_patient_type.InitVars
            End If
        End If
        Me.tablem_payment_mode = CType(MyBase.Tables("m_payment_mode"),m_payment_modeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_payment_mode) Is Nothing) Then
                Me.tablem_payment_mode.InitVars
            End If
        End If
        Me.tablem_services = CType(MyBase.Tables("m_services"),m_servicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_services) Is Nothing) Then
                Me.tablem_services.InitVars
            End If
        End If
        Me.tablem_surgical_procedure = CType(MyBase.Tables("m_surgical_procedure"),m_surgical_procedureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_surgical_procedure) Is Nothing) Then
                Me.tablem_surgical_procedure.InitVars
            End If
        End If
        Me.tablem_user_role = CType(MyBase.Tables("m_user_role"),m_user_roleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem_user_role) Is Nothing) Then
                Me.tablem_user_role.InitVars
            End If
        End If
        Me.tablesync_status = CType(MyBase.Tables("sync_status"),sync_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesync_status) Is Nothing) Then
                Me.tablesync_status.InitVars
            End If
        End If
        Me.tablet_attendance = CType(MyBase.Tables("t_attendance"),t_attendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_attendance) Is Nothing) Then
                Me.tablet_attendance.InitVars
            End If
        End If
        Me.tablet_balance = CType(MyBase.Tables("t_balance"),t_balanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_balance) Is Nothing) Then
                Me.tablet_balance.InitVars
            End If
        End If
        Me.tablet_billing = CType(MyBase.Tables("t_billing"),t_billingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_billing) Is Nothing) Then
                Me.tablet_billing.InitVars
            End If
        End If
        Me.tablet_billing_items = CType(MyBase.Tables("t_billing_items"),t_billing_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_billing_items) Is Nothing) Then
                Me.tablet_billing_items.InitVars
            End If
        End If
        Me.tablet_dchamber = CType(MyBase.Tables("t_dchamber"),t_dchamberDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_dchamber) Is Nothing) Then
                Me.tablet_dchamber.InitVars
            End If
        End If
        Me.tablet_drugs = CType(MyBase.Tables("t_drugs"),t_drugsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_drugs) Is Nothing) Then
                Me.tablet_drugs.InitVars
            End If
        End If
        Me.tablet_drugs_price = CType(MyBase.Tables("t_drugs_price"),t_drugs_priceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_drugs_price) Is Nothing) Then
                Me.tablet_drugs_price.InitVars
            End If
        End If
        Me.tablet_drugs_with_packages = CType(MyBase.Tables("t_drugs_with_packages"),t_drugs_with_packagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_drugs_with_packages) Is Nothing) Then
                Me.tablet_drugs_with_packages.InitVars
            End If
        End If
        Me.tablet_drugstock_entry = CType(MyBase.Tables("t_drugstock_entry"),t_drugstock_entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_drugstock_entry) Is Nothing) Then
                Me.tablet_drugstock_entry.InitVars
            End If
        End If
        Me.tablet_email_list = CType(MyBase.Tables("t_email_list"),t_email_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_email_list) Is Nothing) Then
                Me.tablet_email_list.InitVars
            End If
        End If
        Me.tablet_employee_list = CType(MyBase.Tables("t_employee_list"),t_employee_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_employee_list) Is Nothing) Then
                Me.tablet_employee_list.InitVars
            End If
        End If
        Me.tablet_expenses_details = CType(MyBase.Tables("t_expenses_details"),t_expenses_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_expenses_details) Is Nothing) Then
                Me.tablet_expenses_details.InitVars
            End If
        End If
        Me.tablet_feedback = CType(MyBase.Tables("t_feedback"),t_feedbackDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_feedback) Is Nothing) Then
                Me.tablet_feedback.InitVars
            End If
        End If
        Me.tablet_frame_price = CType(MyBase.Tables("t_frame_price"),t_frame_priceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_frame_price) Is Nothing) Then
                Me.tablet_frame_price.InitVars
            End If
        End If
        Me.tablet_framestock_entry = CType(MyBase.Tables("t_framestock_entry"),t_framestock_entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_framestock_entry) Is Nothing) Then
                Me.tablet_framestock_entry.InitVars
            End If
        End If
        Me.tablet_framestocks = CType(MyBase.Tables("t_framestocks"),t_framestocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_framestocks) Is Nothing) Then
                Me.tablet_framestocks.InitVars
            End If
        End If
        Me.tablet_fy_expenses = CType(MyBase.Tables("t_fy_expenses"),t_fy_expensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_fy_expenses) Is Nothing) Then
                Me.tablet_fy_expenses.InitVars
            End If
        End If
        Me.tablet_lens_dioptor_stock = CType(MyBase.Tables("t_lens_dioptor_stock"),t_lens_dioptor_stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_lens_dioptor_stock) Is Nothing) Then
                Me.tablet_lens_dioptor_stock.InitVars
            End If
        End If
        Me.tablet_lens_price = CType(MyBase.Tables("t_lens_price"),t_lens_priceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_lens_price) Is Nothing) Then
                Me.tablet_lens_price.InitVars
            End If
        End If
        Me.tablet_lensstock_entry = CType(MyBase.Tables("t_lensstock_entry"),t_lensstock_entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_lensstock_entry) Is Nothing) Then
                Me.tablet_lensstock_entry.InitVars
            End If
        End If
        Me.tablet_license_key = CType(MyBase.Tables("t_license_key"),t_license_keyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_license_key) Is Nothing) Then
                Me.tablet_license_key.InitVars
            End If
        End If
        Me.tablet_meeting_details = CType(MyBase.Tables("t_meeting_details"),t_meeting_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_meeting_details) Is Nothing) Then
                Me.tablet_meeting_details.InitVars
            End If
        End If
        Me.tablet_miscellaneous_price = CType(MyBase.Tables("t_miscellaneous_price"),t_miscellaneous_priceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_miscellaneous_price) Is Nothing) Then
                Me.tablet_miscellaneous_price.InitVars
            End If
        End If
        Me.tablet_miscellaneous_stock = CType(MyBase.Tables("t_miscellaneous_stock"),t_miscellaneous_stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_miscellaneous_stock) Is Nothing) Then
                Me.tablet_miscellaneous_stock.InitVars
            End If
        End If
        Me.tablet_new_medicine = CType(MyBase.Tables("t_new_medicine"),t_new_medicineDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_new_medicine) Is Nothing) Then
                Me.tablet_new_medicine.InitVars
            End If
        End If
        Me.tablet_optical = CType(MyBase.Tables("t_optical"),t_opticalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_optical) Is Nothing) Then
                Me.tablet_optical.InitVars
            End If
        End If
        Me.tablet_optom_1 = CType(MyBase.Tables("t_optom_1"),t_optom_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_optom_1) Is Nothing) Then
                Me.tablet_optom_1.InitVars
            End If
        End If
        Me.tablet_optometrist = CType(MyBase.Tables("t_optometrist"),t_optometristDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_optometrist) Is Nothing) Then
                Me.tablet_optometrist.InitVars
            End If
        End If
        Me.tablet_ot = CType(MyBase.Tables("t_ot"),t_otDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ot) Is Nothing) Then
                Me.tablet_ot.InitVars
            End If
        End If
        Me.tablet_otcounselling = CType(MyBase.Tables("t_otcounselling"),t_otcounsellingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_otcounselling) Is Nothing) Then
                Me.tablet_otcounselling.InitVars
            End If
        End If
        Me.tablet_patient = CType(MyBase.Tables("t_patient"),t_patientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_patient) Is Nothing) Then
                Me.tablet_patient.InitVars
            End If
        End If
        Me.tablet_patient_followup = CType(MyBase.Tables("t_patient_followup"),t_patient_followupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_patient_followup) Is Nothing) Then
                Me.tablet_patient_followup.InitVars
            End If
        End If
        Me.tablet_patient_insurance = CType(MyBase.Tables("t_patient_insurance"),t_patient_insuranceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_patient_insurance) Is Nothing) Then
                Me.tablet_patient_insurance.InitVars
            End If
        End If
        Me.tablet_pcbtest = CType(MyBase.Tables("t_pcbtest"),t_pcbtestDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_pcbtest) Is Nothing) Then
                Me.tablet_pcbtest.InitVars
            End If
        End If
        Me.tablet_purchase_miscellaneous_items = CType(MyBase.Tables("t_purchase_miscellaneous_items"),t_purchase_miscellaneous_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_purchase_miscellaneous_items) Is Nothing) Then
                Me.tablet_purchase_miscellaneous_items.InitVars
            End If
        End If
        Me.tablet_purchase_register = CType(MyBase.Tables("t_purchase_register"),t_purchase_registerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_purchase_register) Is Nothing) Then
                Me.tablet_purchase_register.InitVars
            End If
        End If
        Me.tablet_report_header = CType(MyBase.Tables("t_report_header"),t_report_headerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_report_header) Is Nothing) Then
                Me.tablet_report_header.InitVars
            End If
        End If
        Me.tablet_role_permission = CType(MyBase.Tables("t_role_permission"),t_role_permissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_role_permission) Is Nothing) Then
                Me.tablet_role_permission.InitVars
            End If
        End If
        Me.tablet_timesheet = CType(MyBase.Tables("t_timesheet"),t_timesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_timesheet) Is Nothing) Then
                Me.tablet_timesheet.InitVars
            End If
        End If
        Me.tablet_to_do_list = CType(MyBase.Tables("t_to_do_list"),t_to_do_listDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_to_do_list) Is Nothing) Then
                Me.tablet_to_do_list.InitVars
            End If
        End If
        Me.tablet_users = CType(MyBase.Tables("t_users"),t_usersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_users) Is Nothing) Then
                Me.tablet_users.InitVars
            End If
        End If
        Me.tablet_version_release = CType(MyBase.Tables("t_version_release"),t_version_releaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_version_release) Is Nothing) Then
                Me.tablet_version_release.InitVars
            End If
        End If
        Me.tablet_version_tracking = CType(MyBase.Tables("t_version_tracking"),t_version_trackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_version_tracking) Is Nothing) Then
                Me.tablet_version_tracking.InitVars
            End If
        End If
        Me.tablew_web_contents = CType(MyBase.Tables("w_web_contents"),w_web_contentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablew_web_contents) Is Nothing) Then
                Me.tablew_web_contents.InitVars
            End If
        End If
        Me.tablew_webcontent_category = CType(MyBase.Tables("w_webcontent_category"),w_webcontent_categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablew_webcontent_category) Is Nothing) Then
                Me.tablew_webcontent_category.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "NewDataSet"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableb_blog_category = New b_blog_categoryDataTable()
        MyBase.Tables.Add(Me.tableb_blog_category)
        Me.tableb_blog_content = New b_blog_contentDataTable()
        MyBase.Tables.Add(Me.tableb_blog_content)
        Me.tablem_ac_head = New m_ac_headDataTable()
        MyBase.Tables.Add(Me.tablem_ac_head)
        Me.tablem_ac_sub_head = New m_ac_sub_headDataTable()
        MyBase.Tables.Add(Me.tablem_ac_sub_head)
        Me.tablem_advice_list = New m_advice_listDataTable()
        MyBase.Tables.Add(Me.tablem_advice_list)
        Me.tablem_area = New m_areaDataTable()
        MyBase.Tables.Add(Me.tablem_area)
        Me.tablem_druglists = New m_druglistsDataTable()
        MyBase.Tables.Add(Me.tablem_druglists)
        Me.tablem_email_group = New m_email_groupDataTable()
        MyBase.Tables.Add(Me.tablem_email_group)
        Me.tablem_expenses = New m_expensesDataTable()
        MyBase.Tables.Add(Me.tablem_expenses)
        Me.tablem_frame_filter = New m_frame_filterDataTable()
        MyBase.Tables.Add(Me.tablem_frame_filter)
        Me.tablem_frame_names = New m_frame_namesDataTable()
        MyBase.Tables.Add(Me.tablem_frame_names)
        Me.tablem_ins_company = New m_ins_companyDataTable()
        MyBase.Tables.Add(Me.tablem_ins_company)
        Me.tablem_ins_policy_type = New m_ins_policy_typeDataTable()
        MyBase.Tables.Add(Me.tablem_ins_policy_type)
        Me.tablem_ins_type = New m_ins_typeDataTable()
        MyBase.Tables.Add(Me.tablem_ins_type)
        Me.tablem_lens = New m_lensDataTable()
        MyBase.Tables.Add(Me.tablem_lens)
        Me.tablem_lens_diopter = New m_lens_diopterDataTable()
        MyBase.Tables.Add(Me.tablem_lens_diopter)
        Me.tablem_manufacturer_company = New m_manufacturer_companyDataTable()
        MyBase.Tables.Add(Me.tablem_manufacturer_company)
        Me.tablem_medicine_unit = New m_medicine_unitDataTable()
        MyBase.Tables.Add(Me.tablem_medicine_unit)
        Me.tablem_miscellaneous_group = New m_miscellaneous_groupDataTable()
        MyBase.Tables.Add(Me.tablem_miscellaneous_group)
        Me.tablem_miscellaneous_items = New m_miscellaneous_itemsDataTable()
        MyBase.Tables.Add(Me.tablem_miscellaneous_items)
        Me.tablem_ot_status = New m_ot_statusDataTable()
        MyBase.Tables.Add(Me.tablem_ot_status)
        Me.tablem_package_list = New m_package_listDataTable()
        MyBase.Tables.Add(Me.tablem_package_list)
        Me.tablem_package_price = New m_package_priceDataTable()
        MyBase.Tables.Add(Me.tablem_package_price)
        Me.tablem_patient_type = New m_patient_typeDataTable()
        MyBase.Tables.Add(Me.tablem_patient_type)
        Me.tablem_payment_mode = New m_payment_modeDataTable()
        MyBase.Tables.Add(Me.tablem_payment_mode)
        Me.tablem_services = New m_servicesDataTable()
        MyBase.Tables.Add(Me.tablem_services)
        Me.tablem_surgical_procedure = New m_surgical_procedureDataTable()
        MyBase.Tables.Add(Me.tablem_surgical_procedure)
        Me.tablem_user_role = New m_user_roleDataTable()
        MyBase.Tables.Add(Me.tablem_user_role)
        Me.tablesync_status = New sync_statusDataTable()
        MyBase.Tables.Add(Me.tablesync_status)
        Me.tablet_attendance = New t_attendanceDataTable()
        MyBase.Tables.Add(Me.tablet_attendance)
        Me.tablet_balance = New t_balanceDataTable()
        MyBase.Tables.Add(Me.tablet_balance)
        Me.tablet_billing = New t_billingDataTable()
        MyBase.Tables.Add(Me.tablet_billing)
        Me.tablet_billing_items = New t_billing_itemsDataTable()
        MyBase.Tables.Add(Me.tablet_billing_items)
        Me.tablet_dchamber = New t_dchamberDataTable()
        MyBase.Tables.Add(Me.tablet_dchamber)
        Me.tablet_drugs = New t_drugsDataTable()
        MyBase.Tables.Add(Me.tablet_drugs)
        Me.tablet_drugs_price = New t_drugs_priceDataTable()
        MyBase.Tables.Add(Me.tablet_drugs_price)
        Me.tablet_drugs_with_packages = New t_drugs_with_packagesDataTable()
        MyBase.Tables.Add(Me.tablet_drugs_with_packages)
        Me.tablet_drugstock_entry = New t_drugstock_entryDataTable()
        MyBase.Tables.Add(Me.tablet_drugstock_entry)
        Me.tablet_email_list = New t_email_listDataTable()
        MyBase.Tables.Add(Me.tablet_email_list)
        Me.tablet_employee_list = New t_employee_listDataTable()
        MyBase.Tables.Add(Me.tablet_employee_list)
        Me.tablet_expenses_details = New t_expenses_detailsDataTable()
        MyBase.Tables.Add(Me.tablet_expenses_details)
        Me.tablet_feedback = New t_feedbackDataTable()
        MyBase.Tables.Add(Me.tablet_feedback)
        Me.tablet_frame_price = New t_frame_priceDataTable()
        MyBase.Tables.Add(Me.tablet_frame_price)
        Me.tablet_framestock_entry = New t_framestock_entryDataTable()
        MyBase.Tables.Add(Me.tablet_framestock_entry)
        Me.tablet_framestocks = New t_framestocksDataTable()
        MyBase.Tables.Add(Me.tablet_framestocks)
        Me.tablet_fy_expenses = New t_fy_expensesDataTable()
        MyBase.Tables.Add(Me.tablet_fy_expenses)
        Me.tablet_lens_dioptor_stock = New t_lens_dioptor_stockDataTable()
        MyBase.Tables.Add(Me.tablet_lens_dioptor_stock)
        Me.tablet_lens_price = New t_lens_priceDataTable()
        MyBase.Tables.Add(Me.tablet_lens_price)
        Me.tablet_lensstock_entry = New t_lensstock_entryDataTable()
        MyBase.Tables.Add(Me.tablet_lensstock_entry)
        Me.tablet_license_key = New t_license_keyDataTable()
        MyBase.Tables.Add(Me.tablet_license_key)
        Me.tablet_meeting_details = New t_meeting_detailsDataTable()
        MyBase.Tables.Add(Me.tablet_meeting_details)
        Me.tablet_miscellaneous_price = New t_miscellaneous_priceDataTable()
        MyBase.Tables.Add(Me.tablet_miscellaneous_price)
        Me.tablet_miscellaneous_stock = New t_miscellaneous_stockDataTable()
        MyBase.Tables.Add(Me.tablet_miscellaneous_stock)
        Me.tablet_new_medicine = New t_new_medicineDataTable()
        MyBase.Tables.Add(Me.tablet_new_medicine)
        Me.tablet_optical = New t_opticalDataTable()
        MyBase.Tables.Add(Me.tablet_optical)
        Me.tablet_optom_1 = New t_optom_1DataTable()
        MyBase.Tables.Add(Me.tablet_optom_1)
        Me.tablet_optometrist = New t_optometristDataTable()
        MyBase.Tables.Add(Me.tablet_optometrist)
        Me.tablet_ot = New t_otDataTable()
        MyBase.Tables.Add(Me.tablet_ot)
        Me.tablet_otcounselling = New t_otcounsellingDataTable()
        MyBase.Tables.Add(Me.tablet_otcounselling)
        Me.tablet_patient = New t_patientDataTable()
        MyBase.Tables.Add(Me.tablet_patient)
        Me.tablet_patient_followup = New t_patient_followupDataTable()
        MyBase.Tables.Add(Me.tablet_patient_followup)
        Me.tablet_patient_insurance = New t_patient_insuranceDataTable()
        MyBase.Tables.Add(Me.tablet_patient_insurance)
        Me.tablet_pcbtest = New t_pcbtestDataTable()
        MyBase.Tables.Add(Me.tablet_pcbtest)
        Me.tablet_purchase_miscellaneous_items = New t_purchase_miscellaneous_itemsDataTable()
        MyBase.Tables.Add(Me.tablet_purchase_miscellaneous_items)
        Me.tablet_purchase_register = New t_purchase_registerDataTable()
        MyBase.Tables.Add(Me.tablet_purchase_register)
        Me.tablet_report_header = New t_report_headerDataTable()
        MyBase.Tables.Add(Me.tablet_report_header)
        Me.tablet_role_permission = New t_role_permissionDataTable()
        MyBase.Tables.Add(Me.tablet_role_permission)
        Me.tablet_timesheet = New t_timesheetDataTable()
        MyBase.Tables.Add(Me.tablet_timesheet)
        Me.tablet_to_do_list = New t_to_do_listDataTable()
        MyBase.Tables.Add(Me.tablet_to_do_list)
        Me.tablet_users = New t_usersDataTable()
        MyBase.Tables.Add(Me.tablet_users)
        Me.tablet_version_release = New t_version_releaseDataTable()
        MyBase.Tables.Add(Me.tablet_version_release)
        Me.tablet_version_tracking = New t_version_trackingDataTable()
        MyBase.Tables.Add(Me.tablet_version_tracking)
        Me.tablew_web_contents = New w_web_contentsDataTable()
        MyBase.Tables.Add(Me.tablew_web_contents)
        Me.tablew_webcontent_category = New w_webcontent_categoryDataTable()
        MyBase.Tables.Add(Me.tablew_webcontent_category)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeb_blog_category() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeb_blog_content() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_ac_head() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_ac_sub_head() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_advice_list() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_area() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_druglists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_email_group() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_expenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_frame_filter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_frame_names() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_ins_company() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_ins_policy_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_ins_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem_lens() As Boolean
        Return false
    End Function
    
End Class
