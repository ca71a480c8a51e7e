Option Strict Off
Option Explicit On

Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("b_blog_category")) Is Nothing) Then
                MyBase.Tables.Add(New b_blog_categoryDataTable(ds.Tables("b_blog_category")))
            End If
            If (Not (ds.Tables("b_blog_content")) Is Nothing) Then
                MyBase.Tables.Add(New b_blog_contentDataTable(ds.Tables("b_blog_content")))
            End If
            If (Not (ds.Tables("m_ac_head")) Is Nothing) Then
                MyBase.Tables.Add(New m_ac_headDataTable(ds.Tables("m_ac_head")))
            End If
            If (Not (ds.Tables("m_ac_sub_head")) Is Nothing) Then
                MyBase.Tables.Add(New m_ac_sub_headDataTable(ds.Tables("m_ac_sub_head")))
            End If
            If (Not (ds.Tables("m_advice_list")) Is Nothing) Then
                MyBase.Tables.Add(New m_advice_listDataTable(ds.Tables("m_advice_list")))
            End If
            If (Not (ds.Tables("m_area")) Is Nothing) Then
                MyBase.Tables.Add(New m_areaDataTable(ds.Tables("m_area")))
            End If
            If (Not (ds.Tables("m_druglists")) Is Nothing) Then
                MyBase.Tables.Add(New m_druglistsDataTable(ds.Tables("m_druglists")))
            End If
            If (Not (ds.Tables("m_email_group")) Is Nothing) Then
                MyBase.Tables.Add(New m_email_groupDataTable(ds.Tables("m_email_group")))
            End If
            If (Not (ds.Tables("m_expenses")) Is Nothing) Then
                MyBase.Tables.Add(New m_expensesDataTable(ds.Tables("m_expenses")))
            End If
            If (Not (ds.Tables("m_frame_filter")) Is Nothing) Then
                MyBase.Tables.Add(New m_frame_filterDataTable(ds.Tables("m_frame_filter")))
            End If
            If (Not (ds.Tables("m_frame_names")) Is Nothing) Then
                MyBase.Tables.Add(New m_frame_namesDataTable(ds.Tables("m_frame_names")))
            End If
            If (Not (ds.Tables("m_ins_company")) Is Nothing) Then
                MyBase.Tables.Add(New m_ins_companyDataTable(ds.Tables("m_ins_company")))
            End If
            If (Not (ds.Tables("m_ins_policy_type")) Is Nothing) Then
                MyBase.Tables.Add(New m_ins_policy_typeDataTable(ds.Tables("m_ins_policy_type")))
            End If
            If (Not (ds.Tables("m_ins_type")) Is Nothing) Then
                MyBase.Tables.Add(New m_ins_typeDataTable(ds.Tables("m_ins_type")))
            End If
            If (Not (ds.Tables("m_lens")) Is Nothing) Then
                MyBase.Tables.Add(New m_lensDataTable(ds.Tables("m_lens")))
            End If
            If (Not (ds.Tables("m_lens_diopter")) Is Nothing) Then
                MyBase.Tables.Add(New m_lens_diopterDataTable(ds.Tables("m_lens_diopter")))
            End If
            If (Not (ds.Tables("m_manufacturer_company")) Is Nothing) Then
                MyBase.Tables.Add(New m_manufacturer_companyDataTable(ds.Tables("m_manufacturer_company")))
            End If
            If (Not (ds.Tables("m_medicine_unit")) Is Nothing) Then
                MyBase.Tables.Add(New m_medicine_unitDataTable(ds.Tables("m_medicine_unit")))
            End If
            If (Not (ds.Tables("m_miscellaneous_group")) Is Nothing) Then
                MyBase.Tables.Add(New m_miscellaneous_groupDataTable(ds.Tables("m_miscellaneous_group")))
            End If
            If (Not (ds.Tables("m_miscellaneous_items")) Is Nothing) Then
                MyBase.Tables.Add(New m_miscellaneous_itemsDataTable(ds.Tables("m_miscellaneous_items")))
            End If
            If (Not (ds.Tables("m_ot_status")) Is Nothing) Then
                MyBase.Tables.Add(New m_ot_statusDataTable(ds.Tables("m_ot_status")))
            End If
            If (Not (ds.Tables("m_package_list")) Is Nothing) Then
                MyBase.Tables.Add(New m_package_listDataTable(ds.Tables("m_package_list")))
            End If
            If (Not (ds.Tables("m_package_price")) Is Nothing) Then
                MyBase.Tables.Add(New m_package_priceDataTable(ds.Tables("m_package_price")))
            End If
            If (Not (ds.Tables("m_patient_type")) Is Nothing) Then
                MyBase.Tables.Add(New m_patient_typeDataTable(ds.Tables("m_patient_type")))
            End If
            If (Not (ds.Tables("m_payment_mode")) Is Nothing) Then
                MyBase.Tables.Add(New m_payment_modeDataTable(ds.Tables("m_payment_mode")))
            End If
            If (Not (ds.Tables("m_services")) Is Nothing) Then
                MyBase.Tables.Add(New m_servicesDataTable(ds.Tables("m_services")))
            End If
            If (Not (ds.Tables("m_surgical_procedure")) Is Nothing) Then
                MyBase.Tables.Add(New m_surgical_procedureDataTable(ds.Tables("m_surgical_procedure")))
            End If
            If (Not (ds.Tables("m_user_role")) Is Nothing) Then
                MyBase.Tables.Add(New m_user_roleDataTable(ds.Tables("m_user_role")))
            End If
            If (Not (ds.Tables("sync_status")) Is Nothing) Then
                MyBase.Tables.Add(New sync_statusDataTable(ds.Tables("sync_status")))
            End If
            If (Not (ds.Tables("t_attendance")) Is Nothing) Then
                MyBase.Tables.Add(New t_attendanceDataTable(ds.Tables("t_attendance")))
            End If
            If (Not (ds.Tables("t_balance")) Is Nothing) Then
                MyBase.Tables.Add(New t_balanceDataTable(ds.Tables("t_balance")))
            End If
            If (Not (ds.Tables("t_billing")) Is Nothing) Then
                MyBase.Tables.Add(New t_billingDataTable(ds.Tables("t_billing")))
            End If
            If (Not (ds.Tables("t_billing_items")) Is Nothing) Then
                MyBase.Tables.Add(New t_billing_itemsDataTable(ds.Tables("t_billing_items")))
            End If
            If (Not (ds.Tables("t_dchamber")) Is Nothing) Then
                MyBase.Tables.Add(New t_dchamberDataTable(ds.Tables("t_dchamber")))
            End If
            If (Not (ds.Tables("t_drugs")) Is Nothing) Then
                MyBase.Tables.Add(New t_drugsDataTable(ds.Tables("t_drugs")))
            End If
            If (Not (ds.Tables("t_drugs_price")) Is Nothing) Then
                MyBase.Tables.Add(New t_drugs_priceDataTable(ds.Tables("t_drugs_price")))
            End If
            If (Not (ds.Tables("t_drugs_with_packages")) Is Nothing) Then
                MyBase.Tables.Add(New t_drugs_with_packagesDataTable(ds.Tables("t_drugs_with_packages")))
            End If
            If (Not (ds.Tables("t_drugstock_entry")) Is Nothing) Then
                MyBase.Tables.Add(New t_drugstock_entryDataTable(ds.Tables("t_drugstock_entry")))
            End If
            If (Not (ds.Tables("t_email_list")) Is Nothing) Then
                MyBase.Tables.Add(New t_email_listDataTable(ds.Tables("t_email_list")))
            End If
            If (Not (ds.Tables("t_employee_list")) Is Nothing) Then
                MyBase.Tables.Add(New t_employee_listDataTable(ds.Tables("t_employee_list")))
            End If
            If (Not (ds.Tables("t_expenses_details")) Is Nothing) Then
                MyBase.Tables.Add(New t_expenses_detailsDataTable(ds.Tables("t_expenses_details")))
            End If
            If (Not (ds.Tables("t_feedback")) Is Nothing) Then
                MyBase.Tables.Add(New t_feedbackDataTable(ds.Tables("t_feedback")))
            End If
            If (Not (ds.Tables("t_frame_price")) Is Nothing) Then
                MyBase.Tables.Add(New t_frame_priceDataTable(ds.Tables("t_frame_price")))
            End If
            If (Not (ds.Tables("t_framestock_entry")) Is Nothing) Then
                MyBase.Tables.Add(New t_framestock_entryDataTable(ds.Tables("t_framestock_entry")))
            End If
            If (Not (ds.Tables("t_framestocks")) Is Nothing) Then
                MyBase.Tables.Add(New t_framestocksDataTable(ds.Tables("t_framestocks")))
            End If
            If (Not (ds.Tables("t_fy_expenses")) Is Nothing) Then
                MyBase.Tables.Add(New t_fy_expensesDataTable(ds.Tables("t_fy_expenses")))
            End If
            If (Not (ds.Tables("t_lens_dioptor_stock")) Is Nothing) Then
                MyBase.Tables.Add(New t_lens_dioptor_stockDataTable(ds.Tables("t_lens_dioptor_stock")))
            End If
            If (Not (ds.Tables("t_lens_price")) Is Nothing) Then
                MyBase.Tables.Add(New t_lens_priceDataTable(ds.Tables("t_lens_price")))
            End If
            If (Not (ds.Tables("t_lensstock_entry")) Is Nothing) Then
                MyBase.Tables.Add(New t_lensstock_entryDataTable(ds.Tables("t_lensstock_entry")))
            End If
            If (Not (ds.Tables("t_license_key")) Is Nothing) Then
                MyBase.Tables.Add(New t_license_keyDataTable(ds.Tables("t_license_key")))
            End If
            If (Not (ds.Tables("t_meeting_details")) Is Nothing) Then
                MyBase.Tables.Add(New t_meeting_detailsDataTable(ds.Tables("t_meeting_details")))
            End If
            If (Not (ds.Tables("t_miscellaneous_price")) Is Nothing) Then
                MyBase.Tables.Add(New t_miscellaneous_priceDataTable(ds.Tables("t_miscellaneous_price")))
            End If
            If (Not (ds.Tables("t_miscellaneous_stock")) Is Nothing) Then
                MyBase.Tables.Add(New t_miscellaneous_stockDataTable(ds.Tables("t_miscellaneous_stock")))
            End If
            If (Not (ds.Tables("t_new_medicine")) Is Nothing) Then
                MyBase.Tables.Add(New t_new_medicineDataTable(ds.Tables("t_new_medicine")))
            End If
            If (Not (ds.Tables("t_optical")) Is Nothing) Then
                MyBase.Tables.Add(New t_opticalDataTable(ds.Tables("t_optical")))
            End If
            If (Not (ds.Tables("t_optom_1")) Is Nothing) Then
                MyBase.Tables.Add(New t_optom_1DataTable(ds.Tables("t_optom_1")))
            End If
            If (Not (ds.Tables("t_optometrist")) Is Nothing) Then
                MyBase.Tables.Add(New t_optometristDataTable(ds.Tables("t_optometrist")))
            End If
            If (Not (ds.Tables("t_ot")) Is Nothing) Then
                MyBase.Tables.Add(New t_otDataTable(ds.Tables("t_ot")))
            End If
            If (Not (ds.Tables("t_otcounselling")) Is Nothing) Then
                MyBase.Tables.Add(New t_otcounsellingDataTable(ds.Tables("t_otcounselling")))
            End If
            If (Not (ds.Tables("t_patient")) Is Nothing) Then
                MyBase.Tables.Add(New t_patientDataTable(ds.Tables("t_patient")))
            End If
            If (Not (ds.Tables("t_patient_followup")) Is Nothing) Then
                MyBase.Tables.Add(New t_patient_followupDataTable(ds.Tables("t_patient_followup")))
            End If
            If (Not (ds.Tables("t_patient_insurance")) Is Nothing) Then
                MyBase.Tables.Add(New t_patient_insuranceDataTable(ds.Tables("t_patient_insurance")))
            End If
            If (Not (ds.Tables("t_pcbtest")) Is Nothing) Then
                MyBase.Tables.Add(New t_pcbtestDataTable(ds.Tables("t_pcbtest")))
            End If
            If (Not (ds.Tables("t_purchase_miscellaneous_items")) Is Nothing) Then
                MyBase.Tables.Add(New t_purchase_miscellaneous_itemsDataTable(ds.Tables("t_purchase_miscellaneous_items")))
            End If
            If (Not (ds.Tables("t_purchase_register")) Is Nothing) Then
                MyBase.Tables.Add(New t_purchase_registerDataTable(ds.Tables("t_purchase_register")))
            End If
            If (Not (ds.Tables("t_report_header")) Is Nothing) Then
                MyBase.Tables.Add(New t_report_headerDataTable(ds.Tables("t_report_header")))
            End If
            If (Not (ds.Tables("t_role_permission")) Is Nothing) Then
                MyBase.Tables.Add(New t_role_permissionDataTable(ds.Tables("t_role_permission")))
            End If
            If (Not (ds.Tables("t_timesheet")) Is Nothing) Then
                MyBase.Tables.Add(New t_timesheetDataTable(ds.Tables("t_timesheet")))
            End If
            If (Not (ds.Tables("t_to_do_list")) Is Nothing) Then
                MyBase.Tables.Add(New t_to_do_listDataTable(ds.Tables("t_to_do_list")))
            End If
            If (Not (ds.Tables("t_users")) Is Nothing) Then
                MyBase.Tables.Add(New t_usersDataTable(ds.Tables("t_users")))
            End If
            If (Not (ds.Tables("t_version_release")) Is Nothing) Then
                MyBase.Tables.Add(New t_version_releaseDataTable(ds.Tables("t_version_release")))
            End If
            If (Not (ds.Tables("t_version_tracking")) Is Nothing) Then
                MyBase.Tables.Add(New t_version_trackingDataTable(ds.Tables("t_version_tracking")))
            End If
            If (Not (ds.Tables("w_web_contents")) Is Nothing) Then
                MyBase.Tables.Add(New w_web_contentsDataTable(ds.Tables("w_web_contents")))
            End If
            If (Not (ds.Tables("w_webcontent_category")) Is Nothing) Then
                MyBase.Tables.Add(New w_webcontent_categoryDataTable(ds.Tables("w_webcontent_category")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
