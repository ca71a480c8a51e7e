'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NewDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableb_blog_category As b_blog_categoryDataTable
    
    Private tableb_blog_content As b_blog_contentDataTable
    
    Private tablem_ac_head As m_ac_headDataTable
    
    Private tablem_ac_sub_head As m_ac_sub_headDataTable
    
    Private tablem_advice_list As m_advice_listDataTable
    
    Private tablem_area As m_areaDataTable
    
    Private tablem_druglists As m_druglistsDataTable
    
    Private tablem_email_group As m_email_groupDataTable
    
    Private tablem_expenses As m_expensesDataTable
    
    Private tablem_frame_filter As m_frame_filterDataTable
    
    Private tablem_frame_names As m_frame_namesDataTable
    
    Private tablem_ins_company As m_ins_companyDataTable
    
    Private tablem_ins_policy_type As m_ins_policy_typeDataTable
    
    Private tablem_ins_type As m_ins_typeDataTable
    
    Private tablem_lens As m_lensDataTable
    
    Private tablem_lens_diopter As m_lens_diopterDataTable
    
    Private tablem_manufacturer_company As m_manufacturer_companyDataTable
    
    Private tablem_medicine_unit As m_medicine_unitDataTable
    
    Private tablem_miscellaneous_group As m_miscellaneous_groupDataTable
    
    Private tablem_miscellaneous_items As m_miscellaneous_itemsDataTable
    
    Private tablem_ot_status As m_ot_statusDataTable
    
    Private tablem_package_list As m_package_listDataTable
    
    Private tablem_package_price As m_package_priceDataTable
    
    Private tablem_patient_type As m_patient_typeDataTable
    
    Private tablem_payment_mode As m_payment_modeDataTable
    
    Private tablem_services As m_servicesDataTable
    
    Private tablem_surgical_procedure As m_surgical_procedureDataTable
    
    Private tablem_user_role As m_user_roleDataTable
    
    Private tablesync_status As sync_statusDataTable
    
    Private tablet_attendance As t_attendanceDataTable
    
    Private tablet_balance As t_balanceDataTable
    
    Private tablet_billing As t_billingDataTable
    
    Private tablet_billing_items As t_billing_itemsDataTable
    
    Private tablet_dchamber As t_dchamberDataTable
    
    Private tablet_drugs As t_drugsDataTable
    
    Private tablet_drugs_price As t_drugs_priceDataTable
    
    Private tablet_drugs_with_packages As t_drugs_with_packagesDataTable
    
    Private tablet_drugstock_entry As t_drugstock_entryDataTable
    
    Private tablet_email_list As t_email_listDataTable
    
    Private tablet_employee_list As t_employee_listDataTable
    
    Private tablet_expenses_details As t_expenses_detailsDataTable
    
    Private tablet_feedback As t_feedbackDataTable
    
    Private tablet_frame_price As t_frame_priceDataTable
    
    Private tablet_framestock_entry As t_framestock_entryDataTable
    
    Private tablet_framestocks As t_framestocksDataTable
    
    Private tablet_fy_expenses As t_fy_expensesDataTable
    
    Private tablet_lens_dioptor_stock As t_lens_dioptor_stockDataTable
    
    Private tablet_lens_price As t_lens_priceDataTable
    
    Private tablet_lensstock_entry As t_lensstock_entryDataTable
    
    Private tablet_license_key As t_license_keyDataTable
    
    Private tablet_meeting_details As t_meeting_detailsDataTable
    
    Private tablet_miscellaneous_price As t_miscellaneous_priceDataTable
    
    Private tablet_miscellaneous_stock As t_miscellaneous_stockDataTable
    
    Private tablet_new_medicine As t_new_medicineDataTable
    
    Private tablet_optical As t_opticalDataTable
    
    Private tablet_optom_1 As t_optom_1DataTable
    
    Private tablet_optometrist As t_optometristDataTable
    
    Private tablet_ot As t_otDataTable
    
    Private tablet_otcounselling As t_otcounsellingDataTable
    
    Private tablet_patient As t_patientDataTable
    
    Private tablet_patient_followup As t_patient_followupDataTable
    
    Private tablet_patient_insurance As t_patient_insuranceDataTable
    
    Private tablet_pcbtest As t_pcbtestDataTable
    
    Private tablet_purchase_miscellaneous_items As t_purchase_miscellaneous_itemsDataTable
    
    Private tablet_purchase_register As t_purchase_registerDataTable
    
    Private tablet_report_header As t_report_headerDataTable
    
    Private tablet_role_permission As t_role_permissionDataTable
    
    Private tablet_timesheet As t_timesheetDataTable
    
    Private tablet_to_do_list As t_to_do_listDataTable
    
    Private tablet_users As t_usersDataTable
    
    Private tablet_version_release As t_version_releaseDataTable
    
    Private tablet_version_tracking As t_version_trackingDataTable
    
    Private tablew_web_contents As w_web_contentsDataTable
    
    Private tablew_webcontent_category As w_webcontent_categoryDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b_blog_category() As b_blog_categoryDataTable
        Get
            Return Me.tableb_blog_category
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property b_blog_content() As b_blog_contentDataTable
        Get
            Return Me.tableb_blog_content
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_ac_head() As m_ac_headDataTable
        Get
            Return Me.tablem_ac_head
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_ac_sub_head() As m_ac_sub_headDataTable
        Get
            Return Me.tablem_ac_sub_head
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_advice_list() As m_advice_listDataTable
        Get
            Return Me.tablem_advice_list
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_area() As m_areaDataTable
        Get
            Return Me.tablem_area
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_druglists() As m_druglistsDataTable
        Get
            Return Me.tablem_druglists
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_email_group() As m_email_groupDataTable
        Get
            Return Me.tablem_email_group
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_expenses() As m_expensesDataTable
        Get
            Return Me.tablem_expenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_frame_filter() As m_frame_filterDataTable
        Get
            Return Me.tablem_frame_filter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_frame_names() As m_frame_namesDataTable
        Get
            Return Me.tablem_frame_names
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_ins_company() As m_ins_companyDataTable
        Get
            Return Me.tablem_ins_company
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_ins_policy_type() As m_ins_policy_typeDataTable
        Get
            Return Me.tablem_ins_policy_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_ins_type() As m_ins_typeDataTable
        Get
            Return Me.tablem_ins_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_lens() As m_lensDataTable
        Get
            Return Me.tablem_lens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_lens_diopter() As m_lens_diopterDataTable
        Get
            Return Me.tablem_lens_diopter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property m_manufacturer_company() As m_manufacturer_companyDataTable
        Get
            Return Me.tablem_manufacturer_company
        End Get
    End Property
    
End Class
