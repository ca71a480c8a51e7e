''' <summary>
''' Builds SQL Server SELECT statements as text, one Shared function per table, each listing that
''' table's columns renamed to bracketed display headings. Each function creates its own
''' StringBuilder, appends the column list and then a FROM clause that aliases the table as "a" and
''' ends with the caller's optional Condition text, and returns the result. No state is kept between
''' calls, so the functions can be called in any order and from any thread. Several queries turn
''' date columns into text with CONVERT style 106. The class only builds text and runs no query
''' itself.
''' </summary>
Public Class STRSQL
    ''' <summary>
    ''' Condition is pasted verbatim after the alias and its trailing space, so it must be a
    ''' complete clause such as WHERE, JOIN or ORDER BY. When it is omitted, VB's &amp; treats
    ''' Nothing as an empty string and the query returns all rows. For example,
    ''' b_blog_category("where a.cat_id = 5") returns the column list, a line break and "from
    ''' b_blog_category a where a.cat_id = 5".
    ''' </summary>
    Public Shared Function b_blog_category(Optional Condition As String = Nothing) As String
        ' A new builder on each call keeps the returned query independent of every other call.
        Dim sbrSQL As New System.Text.StringBuilder
        ' AppendLine ends the column list with a line break, which separates it from the FROM
        ' keyword; the trailing space before it is harmless whitespace to SQL.
        sbrSQL.AppendLine("Select a.id as [Record ID],a.cat_id as [Cat Id],a.category_name as [Category Name],a.sync as [Sync] ")
        ' A WHERE clause in Condition must name real columns through the alias, such as a.cat_id.
        ' SQL Server does not resolve the bracketed headings there, although ORDER BY can use
        ' them.
        sbrSQL.AppendLine("from b_blog_category a " & Condition)
        ' The string ends with the line break from the second AppendLine. Any text a caller
        ' appends afterwards lands after Condition, and SQL treats that break as whitespace.
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' post_date becomes text through CONVERT style 106, day, abbreviated month and four-digit year
    ''' separated by spaces. That is at most 11 characters, so it fits nvarchar(15). Because [Post
    ''' Date] is text, "order by [Post Date]" sorts by the leading day digits; use "order by
    ''' a.post_date" for date order. entry_time is returned as stored.
    ''' </summary>
    Public Shared Function b_blog_content(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.cat_id as [Cat Id],a.cat_name as [Cat Name],a.user_id as [User Id],a.title as [Title],a.content as [Content],a.written_by as [Written By],CONVERT(nvarchar(15), a.post_date, 106) as [Post Date],a.entry_time as [Entry Time],a.publish as [Publish],a.sync as [Sync] ")
        sbrSQL.AppendLine("from b_blog_content a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from the id column, as in most methods here. The ones built on slno are
    ''' noted at their own methods, and a lookup by Record ID must use whichever column that method
    ''' maps.
    ''' </summary>
    Public Shared Function m_ac_head(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.group_code as [Group Code],a.group_name as [Group Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ac_head a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The query reads only m_ac_sub_head. A JOIN or subquery in Condition can restrict rows by
    ''' another table, but that table's columns never reach the result because the select list is
    ''' fixed.
    ''' </summary>
    Public Shared Function m_ac_sub_head(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.group_name as [Group Name],a.head_name as [Head Name],a.sub_head as [Sub Head],a.sub_head_name as [Sub Head Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ac_sub_head a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column advice_list has the same name as its table. Inside Condition, write it as
    ''' a.advice_list so it clearly refers to the column.
    ''' </summary>
    Public Shared Function m_advice_list(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.advice_list as [Advice List],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_advice_list a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] is built from slno, not id. A caller that filters by Record ID must write a
    ''' condition such as "where a.slno = 7".
    ''' </summary>
    Public Shared Function m_area(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.area_name as [Area Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_area a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' None of these queries contains an ORDER BY of its own, so row order is whatever SQL Server
    ''' returns. If order matters, Condition must add one, for example "where a.source is not null
    ''' order by a.alphabet, a.serial".
    ''' </summary>
    Public Shared Function m_druglists(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.alphabet as [Alphabet],a.serial as [Serial],a.drug_code as [Drug Code],a.drug_name as [Drug Name],a.generic_name as [Generic Name],a.brand_name as [Brand Name],a.used_for as [Used For],a.source as [Source],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_druglists a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Besides the key and sync, only group_name is returned. t_email_list has a group_name column
    ''' too, so a condition such as "where a.group_name in (select group_name from t_email_list)"
    ''' can filter on it.
    ''' </summary>
    Public Shared Function m_email_group(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.group_name as [Group Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_email_group a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Each method has the same shape, and only the table and column names differ. A new table can
    ''' be added by copying one method and editing both the column list and the FROM name; both must
    ''' keep the alias a.
    ''' </summary>
    Public Shared Function m_expenses(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.expenses as [Expenses],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_expenses a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from slno here. The columns filter and filter_value are qualified with a,
    ''' so they read unambiguously in the select list and in Condition.
    ''' </summary>
    Public Shared Function m_frame_filter(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.filter as [Filter],a.filter_value as [Filter Value],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_frame_filter a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' frame_code and frame_name also appear in t_frame_price, t_framestock_entry and
    ''' t_framestocks. Condition can therefore correlate on a.frame_code with any of those tables
    ''' through a subquery.
    ''' </summary>
    Public Shared Function m_frame_names(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.frame_code as [Frame Code],a.frame_name as [Frame Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_frame_names a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The heading [Company Name] is also produced by m_manufacturer_company. Code that tells the
    ''' two result sets apart cannot rely on that heading alone.
    ''' </summary>
    Public Shared Function m_ins_company(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.company_name as [Company Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ins_company a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column policy_type also exists in t_patient_insurance under the same heading [Policy
    ''' Type].
    ''' </summary>
    Public Shared Function m_ins_policy_type(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.policy_type as [Policy Type],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ins_policy_type a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' insurance_type here carries the same column name and heading as in t_patient_insurance.
    ''' </summary>
    Public Shared Function m_ins_type(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.insurance_type as [Insurance Type],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ins_type a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' lens_code and lens_name use the same names as in t_lens_dioptor_stock, t_lens_price and
    ''' t_lensstock_entry, which is what makes cross-table conditions on a.lens_code possible.
    ''' </summary>
    Public Shared Function m_lens(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.lens_code as [Lens Code],a.lens_name as [Lens Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_lens a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The table name is spelled diopter but its column is dioptor, and so is the heading
    ''' [Dioptor]. Condition must use a.dioptor here, while t_lens_price uses a.diopter.
    ''' </summary>
    Public Shared Function m_lens_diopter(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.dioptor as [Dioptor],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_lens_diopter a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from slno. company_code and company_name are returned as stored.
    ''' </summary>
    Public Shared Function m_manufacturer_company(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.company_code as [Company Code],a.company_name as [Company Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_manufacturer_company a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' quantity_per_unit matches the column name and heading used in t_miscellaneous_stock. t_drugs
    ''' and t_lens_dioptor_stock use retail_quantity_per_unit instead.
    ''' </summary>
    Public Shared Function m_medicine_unit(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.unit_name as [Unit Name],a.quantity_per_unit as [Quantity Per Unit],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_medicine_unit a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' allow_sale is returned in whatever type the column has; nothing converts it to text or to a
    ''' flag.
    ''' </summary>
    Public Shared Function m_miscellaneous_group(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.group_name as [Group Name],a.allow_sale as [Allow Sale],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_miscellaneous_group a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from slno, and serial is a separate column with its own [Serial] heading.
    ''' The two must not be confused in conditions.
    ''' </summary>
    Public Shared Function m_miscellaneous_items(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.group_name as [Group Name],a.serial as [Serial],a.item_code as [Item Code],a.item_name as [Item Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_miscellaneous_items a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The single data column ot_status becomes the heading [Ot Status], with only its first letter
    ''' capitalised.
    ''' </summary>
    Public Shared Function m_ot_status(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.ot_status as [Ot Status],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_ot_status a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] is slno here, while m_package_price maps id, even though both return
    ''' package_code and package_name. A Record ID from one is not a key into the other.
    ''' </summary>
    Public Shared Function m_package_list(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.package_code as [Package Code],a.package_name as [Package Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_package_list a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' price is returned as stored. No currency formatting or rounding happens in the query.
    ''' </summary>
    Public Shared Function m_package_price(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.package_code as [Package Code],a.package_name as [Package Name],a.price as [Price],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_package_price a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' patient_type has the same column name as in t_patient, so "where a.patient_type in (select
    ''' patient_type from t_patient)" works unchanged.
    ''' </summary>
    Public Shared Function m_patient_type(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.patient_type as [Patient Type],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_patient_type a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' payment_mode also appears in t_balance and t_patient with the same heading [Payment Mode].
    ''' </summary>
    Public Shared Function m_payment_mode(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.payment_mode as [Payment Mode],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_payment_mode a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column is service_name. t_patient stores services under a different column name, so a
    ''' correlation must name both explicitly.
    ''' </summary>
    Public Shared Function m_services(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.service_name as [Service Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_services a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' surgical_procedure has the same name here and in t_ot, heading included.
    ''' </summary>
    Public Shared Function m_surgical_procedure(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.surgical_procedure as [Surgical Procedure],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_surgical_procedure a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' role_name is shared with t_role_permission, where it sits beside the module and submodule
    ''' columns.
    ''' </summary>
    Public Shared Function m_user_role(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.role_name as [Role Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from m_user_role a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' table_name, identity_column, local_value, server_value and flag are plain columns returned
    ''' as stored. This table also has its own sync column, placed last like [Sync] in each other
    ''' query except t_framestocks.
    ''' </summary>
    Public Shared Function sync_status(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.pc_ref_no as [Pc Ref No],a.user_id as [User Id],a.table_name as [Table Name],a.identity_column as [Identity Column],a.local_value as [Local Value],a.server_value as [Server Value],a.flag as [Flag],a.sync as [Sync] ")
        sbrSQL.AppendLine("from sync_status a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Three headings are shorter than their columns: emp_name becomes [Name], attendance_date
    ''' becomes [Date] and attendance_time becomes [Time]. Only attendance_date is converted to
    ''' style 106 text, so date filters must compare a.attendance_date and not the formatted
    ''' heading.
    ''' </summary>
    Public Shared Function t_attendance(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.serial as [Serial],a.emp_group as [Emp Group],a.emp_id as [Emp Id],a.emp_name as [Name],CONVERT(nvarchar(15), a.attendance_date, 106) as [Date],a.attendance_time as [Time],a.status as [Status],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_attendance a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Only payment_date is converted. bill_amount, discount, credit_amount, debit_amount, advance,
    ''' due and balance are returned as stored, with no arithmetic between them.
    ''' </summary>
    Public Shared Function t_balance(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.payment_date, 106) as [Payment Date],a.mrd_no as [Mrd No],a.invoice_no as [Invoice No],a.payment_mode as [Payment Mode],a.narration as [Narration],a.bill_amount as [Bill Amount],a.discount as [Discount],a.credit_amount as [Credit Amount],a.debit_amount as [Debit Amount],a.advance as [Advance],a.due as [Due],a.balance as [Balance],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_balance a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' bill_date is converted to style 106 text. invoice_no also appears in t_billing_items and
    ''' t_balance, so Condition can link rows through a.invoice_no.
    ''' </summary>
    Public Shared Function t_billing(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.bill_to as [Bill To],a.mrd_no as [Mrd No],a.invoice_no as [Invoice No],CONVERT(nvarchar(15), a.bill_date, 106) as [Bill Date],a.total as [Total],a.discount as [Discount],a.advance as [Advance],a.balance as [Balance],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_billing a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] is id, while slno is returned separately as [Slno]. bill_date is converted, and
    ''' rate, quantity and amount come back as stored.
    ''' </summary>
    Public Shared Function t_billing_items(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.bill_date, 106) as [Bill Date],a.invoice_no as [Invoice No],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.slno as [Slno],a.item_type as [Item Type],a.item_code as [Item Code],a.particular as [Particular],a.batch_no as [Batch No],a.rate as [Rate],a.uom as [Uom],a.quantity as [Quantity],a.amount as [Amount],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_billing_items a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' exm_date becomes style 106 text, and in_time is returned as stored. The remaining clinical
    ''' columns are simple renames of the column names.
    ''' </summary>
    Public Shared Function t_dchamber(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.exm_date, 106) as [Exm Date],a.doctor_id as [Doctor Id],a.doctor_name as [Doctor Name],a.serial as [Serial],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.in_time as [In Time],a.founds as [Founds],a.disc as [Disc],a.cdr as [Cdr],a.macula as [Macula],a.vessels as [Vessels],a.periphery as [Periphery],a.investigation as [Investigation],a.ot_require as [Ot Require],a.advice as [Advice],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_dchamber a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' mfg_date and exp_date are selected without CONVERT here, unlike in t_new_medicine, so they
    ''' keep the database type. exp_month and exp_year are separate stored columns.
    ''' </summary>
    Public Shared Function t_drugs(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.drug_code as [Drug Code],a.drug_name as [Drug Name],a.batch_no as [Batch No],a.manufacturer as [Manufacturer],a.uom as [Uom],a.retail_quantity_per_unit as [Retail Quantity Per Unit],a.unit_stock_balance as [Unit Stock Balance],a.retail_stock_balance as [Retail Stock Balance],a.alert_value as [Alert Value],a.mfg_date as [Mfg Date],a.exp_date as [Exp Date],a.exp_month as [Exp Month],a.exp_year as [Exp Year],a.price_updated as [Price Updated],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_drugs a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Several headings differ from the column names: uom becomes [Unit of Measurment], price_cat
    ''' becomes [Price Category], cost_per_unit becomes [Cost / Unit] and mrp_per_unit becomes [MRP
    ''' / Unit]. The slash is valid because the headings are bracketed.
    ''' </summary>
    Public Shared Function t_drugs_price(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.drug_code as [Drug Code],a.drug_name as [Drug Name],a.batch_no as [Batch No],a.manufacturer as [Manufacturer],a.uom as [Unit of Measurment],a.uom_qty as [Uom Qty],a.price_cat as [Price Category],a.cost_per_unit as [Cost / Unit],a.mrp_per_unit as [MRP / Unit],a.profit_per_unit as [Profit Per Unit],a.cost_per_pcs as [Cost Per Pcs],a.mrp_per_pcs as [Mrp Per Pcs],a.profit_per_pcs as [Profit Per Pcs],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_drugs_price a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Rows carry package_code, serial and drug_code together. Condition such as "where
    ''' a.package_code = 'X' order by a.serial" selects one package's lines in order.
    ''' </summary>
    Public Shared Function t_drugs_with_packages(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.package_code as [Package Code],a.package_name as [Package Name],a.serial as [Serial],a.drug_code as [Drug Code],a.drug_name as [Drug Name],a.instruction as [Instruction],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_drugs_with_packages a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Drugs here use item_code and item_name, not drug_code and drug_name. purchase_date is
    ''' converted to style 106 text.
    ''' </summary>
    Public Shared Function t_drugstock_entry(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.indent_no as [Indent No],CONVERT(nvarchar(15), a.purchase_date, 106) as [Purchase Date],a.serial as [Serial],a.item_code as [Item Code],a.item_name as [Item Name],a.manufacturer as [Manufacturer],a.batch_no as [Batch No],a.rate as [Rate],a.mrp as [Mrp],a.quantity as [Quantity],a.uom as [Uom],a.total as [Total],a.supplier_id as [Supplier Id],a.supplier_name as [Supplier Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_drugstock_entry a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The result includes group_name, person_name and email_id, with no date columns and nothing
    ''' converted.
    ''' </summary>
    Public Shared Function t_email_list(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.group_name as [Group Name],a.person_name as [Person Name],a.email_id as [Email Id],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_email_list a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from slno. joining_date, date_of_birth and anniversary_date are each
    ''' converted to style 106 text, and a NULL date stays NULL, since CONVERT of NULL yields NULL.
    ''' </summary>
    Public Shared Function t_employee_list(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.emp_id as [Emp Id],a.emp_group as [Emp Group],a.emp_name as [Emp Name],a.designation as [Designation],a.address as [Address],a.city as [City],a.email as [Email],a.contact_no as [Contact No],CONVERT(nvarchar(15), a.joining_date, 106) as [Joining Date],CONVERT(nvarchar(15), a.date_of_birth, 106) as [Date Of Birth],CONVERT(nvarchar(15), a.anniversary_date, 106) as [Anniversary Date],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_employee_list a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' exp_date here is converted to style 106 text, unlike the unconverted exp_date of t_drugs.
    ''' </summary>
    Public Shared Function t_expenses_details(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.exp_id as [Exp Id],a.exp_name as [Exp Name],CONVERT(nvarchar(15), a.exp_date, 106) as [Exp Date],a.amount_paid as [Amount Paid],a.description as [Description],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_expenses_details a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' feedback_date is selected as stored, without CONVERT. Its column therefore keeps the
    ''' database type, while most other date columns in this class come back as text.
    ''' </summary>
    Public Shared Function t_feedback(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.pc_ref_no as [Pc Ref No],a.feedback_date as [Feedback Date],a.type as [Type],a.name as [Name],a.designation as [Designation],a.contact_no as [Contact No],a.email_id as [Email Id],a.feedback_title as [Feedback Title],a.feedback as [Feedback],a.status as [Status],a.status_remarks as [Status Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_feedback a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' price_cat is headed [Price Cat] here but [Price Category] in t_drugs_price, t_lens_price and
    ''' t_miscellaneous_price. Code that reads columns by heading must use the exact text for each
    ''' query.
    ''' </summary>
    Public Shared Function t_frame_price(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.frame_code as [Frame Code],a.frame_name as [Frame Name],a.price_cat as [Price Cat],a.cost_per_pcs as [Cost Per Pcs],a.mrp_per_pcs as [Mrp Per Pcs],a.profit_per_pcs as [Profit Per Pcs],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_frame_price a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' supplier_id and supplier_name come before serial in this select list, while
    ''' t_drugstock_entry lists serial first. purchase_date is converted.
    ''' </summary>
    Public Shared Function t_framestock_entry(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.indent_no as [Indent No],a.supplier_id as [Supplier Id],a.supplier_name as [Supplier Name],a.serial as [Serial],CONVERT(nvarchar(15), a.purchase_date, 106) as [Purchase Date],a.frame_code as [Frame Code],a.frame_name as [Frame Name],a.frame_type as [Frame Type],a.shape as [Shape],a.material as [Material],a.style as [Style],a.rate as [Rate],a.mrp as [Mrp],a.quantity as [Quantity],a.total as [Total],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_framestock_entry a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' This is the only query where [Sync] is not the last column, because price_updated follows
    ''' it. Code that reads columns by position must allow for that. The column type is headed
    ''' [Type].
    ''' </summary>
    Public Shared Function t_framestocks(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.frame_code as [Frame Code],a.frame_name as [Frame Name],a.type as [Type],a.shape as [Shape],a.material as [Material],a.style as [Style],a.available_quantity as [Available Quantity],a.alert_value as [Alert Value],a.sync as [Sync],a.price_updated as [Price Updated] ")
        sbrSQL.AppendLine("from t_framestocks a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Only expense_date is converted. fy and fy_month are returned as stored, and sub_group and
    ''' sub_head_name are separate columns.
    ''' </summary>
    Public Shared Function t_fy_expenses(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.fy as [Fy],a.fy_month as [Fy Month],a.group_name as [Group Name],a.head_name as [Head Name],a.sub_group as [Sub Group],a.sub_head_name as [Sub Head Name],CONVERT(nvarchar(15), a.expense_date, 106) as [Expense Date],a.expense_details as [Expense Details],a.amount as [Amount],a.pc_ref_no as [Pc Ref No],a.user_id as [User Id],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_fy_expenses a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column is spelled dioptor, as in m_lens_diopter. No date columns are selected, so
    ''' nothing is converted.
    ''' </summary>
    Public Shared Function t_lens_dioptor_stock(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.lens_code as [Lens Code],a.lens_name as [Lens Name],a.dioptor as [Dioptor],a.uom as [Uom],a.retail_quantity_per_unit as [Retail Quantity Per Unit],a.unit_stock_balance as [Unit Stock Balance],a.retail_stock_balance as [Retail Stock Balance],a.alert_value as [Alert Value],a.price_updated as [Price Updated],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_lens_dioptor_stock a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' This table spells its column diopter, not dioptor, and heads uom as [UOM] in upper case.
    ''' Condition must use a.diopter.
    ''' </summary>
    Public Shared Function t_lens_price(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.lens_code as [Lens Code],a.lens_name as [Lens Name],a.diopter as [Diopter],a.uom as [UOM],a.uom_qty as [Uom Qty],a.price_cat as [Price Category],a.cost_per_unit as [Cost / Unit],a.mrp_per_unit as [MRP / Unit],a.profit_per_unit as [Profit Per Unit],a.cost_per_pcs as [Cost Per Pcs],a.mrp_per_pcs as [Mrp Per Pcs],a.profit_per_pcs as [Profit Per Pcs],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_lens_price a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' p_rate is headed [P Rate] and quantity_purchased is headed [Quantity Purchased].
    ''' purchase_date is converted to style 106 text.
    ''' </summary>
    Public Shared Function t_lensstock_entry(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.indent_no as [Indent No],a.serial as [Serial],CONVERT(nvarchar(15), a.purchase_date, 106) as [Purchase Date],a.lens_code as [Lens Code],a.lens_name as [Lens Name],a.supplier_id as [Supplier Id],a.supplier_name as [Supplier Name],a.dioptor as [Dioptor],a.p_rate as [P Rate],a.mrp as [Mrp],a.uom as [Uom],a.quantity_purchased as [Quantity Purchased],a.amount as [Amount],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_lensstock_entry a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' meeting_date becomes style 106 text. time_period and participants are returned as stored.
    ''' </summary>
    Public Shared Function t_meeting_details(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.meeting_date, 106) as [Meeting Date],a.meeting_subject as [Meeting Subject],a.time_period as [Time Period],a.participants as [Participants],a.meeting_summary as [Meeting Summary],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_meeting_details a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' cost_per_unit is headed [Cost Per Unit] here, not [Cost / Unit], and the quantity column is
    ''' uom_quantity rather than uom_qty. Headings and column names both differ from the drug and
    ''' lens price queries.
    ''' </summary>
    Public Shared Function t_miscellaneous_price(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.item_category as [Item Category],a.item_code as [Item Code],a.item_name as [Item Name],a.uom as [UOM],a.uom_quantity as [Uom Quantity],a.price_cat as [Price Category],a.cost_per_unit as [Cost Per Unit],a.mrp_per_unit as [Mrp Per Unit],a.profit_per_unit as [Profit Per Unit],a.cost_per_pcs as [Cost Per Pcs],a.mrp_per_pcs as [Mrp Per Pcs],a.profit_per_pcs as [Profit Per Pcs],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_miscellaneous_price a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The stock columns are unit_stock_bal and retail_stock_bal, headed [Unit Stock Balance] and
    ''' [Retail Stock Balance]. Condition must use the short column names.
    ''' </summary>
    Public Shared Function t_miscellaneous_stock(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.item_category as [Item Category],a.serial as [Serial],a.item_code as [Item Code],a.item_name as [Item Name],a.uom as [Uom],a.quantity_per_unit as [Quantity Per Unit],a.unit_stock_bal as [Unit Stock Balance],a.retail_stock_bal as [Retail Stock Balance],a.alert_value as [Alert Value],a.price_updated as [Price Updated],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_miscellaneous_stock a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] comes from slno. mfg_date and exp_date are converted to style 106 text, while
    ''' exp_month, exp_year, mfg_month and mfg_year are returned as stored beside them.
    ''' </summary>
    Public Shared Function t_new_medicine(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.slno as [Record ID],a.item_code as [Item Code],a.item_name as [Item Name],a.batch_no as [Batch No],a.uom as [Uom],CONVERT(nvarchar(15), a.mfg_date, 106) as [Mfg Date],CONVERT(nvarchar(15), a.exp_date, 106) as [Exp Date],a.alert_value as [Alert Value],a.quantity_available as [Quantity Available],a.exp_month as [Exp Month],a.exp_year as [Exp Year],a.mfg_month as [Mfg Month],a.mfg_year as [Mfg Year],a.cost_price as [Cost Price],a.mrp as [Mrp],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_new_medicine a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' opt_date is converted to style 106 text. The re_ and le_ columns come in pairs, and tpd is a
    ''' single column between them and lens_type.
    ''' </summary>
    Public Shared Function t_optical(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.opt_date, 106) as [Opt Date],a.optical_person as [Optical Person],a.serial as [Serial],a.order_no as [Order No],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.re_dsph as [Re Dsph],a.re_dcyl as [Re Dcyl],a.re_axis as [Re Axis],a.le_dsph as [Le Dsph],a.le_dcyl as [Le Dcyl],a.le_axis as [Le Axis],a.re_add as [Re Add],a.le_add as [Le Add],a.re_pd as [Re Pd],a.le_pd as [Le Pd],a.tpd as [Tpd],a.lens_type as [Lens Type],a.frame_type as [Frame Type],a.lab as [Lab],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_optical a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' This is the longest select list. Each heading is the column name with underscores turned
    ''' into spaces and words capitalised, so distant_direct_oph_od becomes [Distant Direct Oph Od].
    ''' A new column goes in as "a.col as [Heading]," before a.sync, keeping the commas intact. Only
    ''' optom_date is converted.
    ''' </summary>
    Public Shared Function t_optom_1(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.optom_date, 106) as [Optom Date],a.optomiest_id as [Optomiest Id],a.optomiest_name as [Optomiest Name],a.serial as [Serial],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.in_time as [In Time],a.type_of_complain as [Type Of Complain],a.past_history as [Past History],a.c_sys_med as [C Sys Med],a.c_oph_med as [C Oph Med],a.allergy as [Allergy],a.external_exm as [External Exm],a.pf_od as [Pf Od],a.pf_os as [Pf Os],a.ocular_muscle as [Ocular Muscle],a.distant_direct_oph_od as [Distant Direct Oph Od],a.distant_direct_oph_os as [Distant Direct Oph Os],a.abnormal_head_posture as [Abnormal Head Posture],a.nct_od as [Nct Od],a.nct_os as [Nct Os],a.at_od as [At Od],a.at_os as [At Os],a.duct_od as [Duct Od],a.duct_os as [Duct Os],a.reguration_r as [Reguration R],a.reguration_l as [Reguration L],a.field_testing_od as [Field Testing Od],a.field_testing_os as [Field Testing Os],a.re_unaided as [Re Unaided],a.le_unaided as [Le Unaided],a.re_glass as [Re Glass],a.le_glass as [Le Glass],a.re_pinhole as [Re Pinhole],a.le_pinhole as [Le Pinhole],a.co as [Co],a.examination as [Examination],a.ant_segment as [Ant Segment],a.eom as [Eom],a.coverage as [Coverage],a.re_nct as [Re Nct],a.le_nct as [Le Nct],a.re_at as [Re At],a.le_at as [Le At],a.re_st as [Re St],a.le_st as [Le St],a.re_dsph as [Re Dsph],a.le_dsph as [Le Dsph],a.re_dcyl as [Re Dcyl],a.le_dcyl as [Le Dcyl],a.re_axis as [Re Axis],a.le_axis as [Le Axis],a.re_vn as [Re Vn],a.le_vn as [Le Vn],a.re_prism as [Re Prism],a.le_prism as [Le Prism],a.re_add as [Re Add],a.le_add as [Le Add],a.re_nv as [Re Nv],a.le_nv as [Le Nv],a.re_pd as [Re Pd],a.le_pd as [Le Pd],a.p_re_dsph as [P Re Dsph],a.p_le_dsph as [P Le Dsph],a.p_re_dcyl as [P Re Dcyl],a.p_le_dcyl as [P Le Dcyl],a.p_re_axis as [P Re Axis],a.p_le_axis as [P Le Axis],a.p_re_vn as [P Re Vn],a.p_le_vn as [P Le Vn],a.p_re_prism as [P Re Prism],a.p_le_prism as [P Le Prism],a.p_re_add as [P Re Add],a.p_le_add as [P Le Add],a.p_re_nv as [P Re Nv],a.p_le_nv as [P Le Nv],a.p_re_pd as [P Re Pd],a.p_le_pd as [P Le Pd],a.tn_r as [Tn R],a.tn_l as [Tn L],a.syr_r as [Syr R],a.syr_l as [Syr L],a.us as [Us],a.dilate_r as [Dilate R],a.dilate_l as [Dilate L],a.npd as [Npd],a.bp as [Bp],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_optom_1 a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' dilateR and dilateL are headed [Dilater] and [Dilatel], and tnr, tnl, syrr and syrl have no
    ''' underscore, unlike tn_r and syr_r in t_optom_1. Condition must use this table's spelling.
    ''' opt_date is converted.
    ''' </summary>
    Public Shared Function t_optometrist(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.mrd_no as [Mrd No],CONVERT(nvarchar(15), a.opt_date, 106) as [Opt Date],a.in_time as [In Time],a.optometrist_id as [Optometrist Id],a.optometrist_name as [Optometrist Name],a.re_unaided as [Re Unaided],a.le_unaided as [Le Unaided],a.re_glass as [Re Glass],a.le_glass as [Le Glass],a.re_pinhole as [Re Pinhole],a.le_pinhole as [Le Pinhole],a.co as [Co],a.complain_type as [Complain Type],a.other_complain as [Other Complain],a.examination as [Examination],a.ant_segment as [Ant Segment],a.eom as [Eom],a.coverage as [Coverage],a.re_dsph as [Re Dsph],a.re_dcyl as [Re Dcyl],a.re_axis as [Re Axis],a.re_vision as [Re Vision],a.le_dsph as [Le Dsph],a.le_dcyl as [Le Dcyl],a.le_axis as [Le Axis],a.le_vision as [Le Vision],a.re_add as [Re Add],a.le_add as [Le Add],a.re_pd as [Re Pd],a.le_pd as [Le Pd],a.npd as [Npd],a.tnr as [Tnr],a.tnl as [Tnl],a.syrr as [Syrr],a.syrl as [Syrl],a.us as [Us],a.dilateR as [Dilater],a.dilateL as [Dilatel],a.re_nct as [Re Nct],a.le_nct as [Le Nct],a.re_at as [Re At],a.le_at as [Le At],a.re_st as [Re St],a.le_st as [Le St],a.bp as [Bp],a.past_history as [Past History],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_optometrist a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' [Record ID] is id, and slno is returned separately as [Slno]. ot_date is converted, while
    ''' in_time and discharge_time are returned as stored.
    ''' </summary>
    Public Shared Function t_ot(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.ot_date, 106) as [Ot Date],a.doctor_name as [Doctor Name],a.slno as [Slno],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.in_time as [In Time],a.package_name as [Package Name],a.package_price as [Package Price],a.status as [Status],a.advice as [Advice],a.remarks as [Remarks],a.discharge_time as [Discharge Time],a.operated_eye as [Operated Eye],a.systemic_diseases as [Systemic Diseases],a.surgical_procedure as [Surgical Procedure],a.special_precautions as [Special Precautions],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_ot a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Two dates are converted, counselling_date and date_finalized. A date comparison must use the
    ''' raw a. columns because the headings hold text.
    ''' </summary>
    Public Shared Function t_otcounselling(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.counselling_date, 106) as [Counselling Date],a.counsellor_id as [Counsellor Id],a.counsellor_name as [Counsellor Name],a.serial as [Serial],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.in_time as [In Time],a.package_decided as [Package Decided],a.package_price as [Package Price],CONVERT(nvarchar(15), a.date_finalized, 106) as [Date Finalized],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_otcounselling a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' Several headings do not follow the column names: patient_name becomes [Name], refered_for
    ''' becomes [For], rbsy_no becomes [No], package_price becomes [Price] and area_locality becomes
    ''' [Area / Locality]. Brackets let the keyword FOR serve as a heading. enquiry_date is
    ''' converted, while enq_time and entry_time are not.
    ''' </summary>
    Public Shared Function t_patient(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.patient_type as [Patient Type],a.serial_no as [Serial No],a.sex as [Sex],CONVERT(nvarchar(15), a.enquiry_date, 106) as [Enquiry Date],a.enq_time as [Enq Time],a.mrd_no as [Mrd No],a.patient_name as [Name],a.marital_status as [Marital Status],a.gurdian_name as [Gurdian Name],a.address as [Address],a.area_locality as [Area / Locality],a.contact_no as [Contact No],a.age as [Age],a.occupation as [Occupation],a.insurance as [Insurance],a.insurance_details as [Insurance Details],a.refered_by as [Refered By],a.refered_for as [For],a.rbsy_no as [No],a.services as [Services],a.doctor_name as [Doctor Name],a.remarks as [Remarks],a.entry_time as [Entry Time],a.package_name as [Package Name],a.package_price as [Price],a.advance_payment as [Advance Payment],a.payment_mode as [Payment Mode],a.current_status as [Current Status],a.receptionist as [Receptionist],a.sales_executive as [Sales Executive],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_patient a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' followup_date and next_followup_date are both converted to text. A due check must compare
    ''' the raw column, as in "where a.next_followup_date &lt;= getdate()".
    ''' </summary>
    Public Shared Function t_patient_followup(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],CONVERT(nvarchar(15), a.followup_date, 106) as [Followup Date],a.followup_by as [Followup By],a.call_details as [Call Details],CONVERT(nvarchar(15), a.next_followup_date, 106) as [Next Followup Date],a.status as [Status],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_patient_followup a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column literally named date is qualified as a.date and converted to [Date].
    ''' insurance_validity is returned as stored.
    ''' </summary>
    Public Shared Function t_patient_insurance(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.mrd_no as [Mrd No],a.patient_name as [Patient Name],a.insurance_type as [Insurance Type],a.insurance_company as [Insurance Company],a.policy_type as [Policy Type],a.policy_no as [Policy No],a.insurance_validity as [Insurance Validity],a.policy_amount as [Policy Amount],a.policy_holder_name as [Policy Holder Name],a.relation as [Relation],a.sum_insured as [Sum Insured],a.company_pay as [Company Pay],a.company_pay_details as [Company Pay Details],CONVERT(nvarchar(15), a.date, 106) as [Date],a.claim_amount as [Claim Amount],a.claim_submitted as [Claim Submitted],a.pc_ref_no as [Pc Ref No],a.user_id as [User Id],a.remarks as [Remarks],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_patient_insurance a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' pcb_date is converted. This table has a single dilate column, where t_optometrist has
    ''' dilateR and dilateL.
    ''' </summary>
    Public Shared Function t_pcbtest(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.pcb_by as [Pcb By],CONVERT(nvarchar(15), a.pcb_date, 106) as [Pcb Date],a.mrd_no as [Mrd No],a.in_time as [In Time],a.tnr as [Tnr],a.tnl as [Tnl],a.syrr as [Syrr],a.syrl as [Syrl],a.us as [Us],a.dilate as [Dilate],a.bp as [Bp],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_pcbtest a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' purchase_date is converted, and uom_qty and purchase_rate are returned as stored.
    ''' item_category also appears in t_miscellaneous_price and t_miscellaneous_stock.
    ''' </summary>
    Public Shared Function t_purchase_miscellaneous_items(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.indent_no as [Indent No],CONVERT(nvarchar(15), a.purchase_date, 106) as [Purchase Date],a.serial as [Serial],a.item_category as [Item Category],a.item_code as [Item Code],a.item_name as [Item Name],a.supplier_id as [Supplier Id],a.supplier_name as [Supplier Name],a.uom as [Uom],a.uom_qty as [Uom Qty],a.purchase_rate as [Purchase Rate],a.mrp as [Mrp],a.quantity as [Quantity],a.amount as [Amount],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_purchase_miscellaneous_items a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' purchase_value, amount_paid, discount and due are returned as stored. The query does not
    ''' check that they agree with one another. purchase_date is converted.
    ''' </summary>
    Public Shared Function t_purchase_register(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.purchase_date, 106) as [Purchase Date],a.supplier_id as [Supplier Id],a.supplier_name as [Supplier Name],a.serial as [Serial],a.indent_no as [Indent No],a.item_type as [Item Type],a.item_purchased as [Item Purchased],a.purchase_value as [Purchase Value],a.amount_paid as [Amount Paid],a.discount as [Discount],a.due as [Due],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_purchase_register a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' can_add, can_edit, can_delete, see_report and see_online_reports are returned in their
    ''' stored type. module and submodule are qualified with a, so they read as plain columns.
    ''' </summary>
    Public Shared Function t_role_permission(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.role_name as [Role Name],a.module as [Module],a.submodule as [Submodule],a.can_add as [Can Add],a.can_edit as [Can Edit],a.can_delete as [Can Delete],a.see_report as [See Report],a.see_online_reports as [See Online Reports],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_role_permission a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The column named date is converted to [Date]. time_period is returned as stored beside the
    ''' task columns.
    ''' </summary>
    Public Shared Function t_timesheet(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.date, 106) as [Date],a.emp_group as [Emp Group],a.emp_id as [Emp Id],a.emp_name as [Emp Name],a.serial as [Serial],a.task_id as [Task Id],a.task_details as [Task Details],a.time_period as [Time Period],a.work_place as [Work Place],a.status as [Status],a.activity_summary as [Activity Summary],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_timesheet a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' date is converted, while priority keeps its stored type. "order by a.priority" therefore
    ''' sorts by that type, not by text.
    ''' </summary>
    Public Shared Function t_to_do_list(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],CONVERT(nvarchar(15), a.date, 106) as [Date],a.emp_group as [Emp Group],a.emp_id as [Emp Id],a.emp_name as [Emp Name],a.priority as [Priority],a.task as [Task],a.status as [Status],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_to_do_list a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' All listed columns, password and token included, are returned exactly as stored. last_login
    ''' is selected without CONVERT.
    ''' </summary>
    Public Shared Function t_users(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.users_group as [Users Group],a.user_id as [User Id],a.user_name as [User Name],a.designation as [Designation],a.full_name as [Full Name],a.email as [Email],a.mobile as [Mobile],a.password as [Password],a.active as [Active],a.token as [Token],a.last_login as [Last Login],a.message as [Message],a.close_app as [Close App],a.show_url as [Show Url],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_users a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' release_date is selected without CONVERT, so it keeps its database type. screen_pv and
    ''' screen_cv are returned as stored.
    ''' </summary>
    Public Shared Function t_version_release(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.version as [Version],a.release_date as [Release Date],a.form_name as [Form Name],a.idea_of as [Idea Of],a.complexity_level as [Complexity Level],a.record_category as [Record Category],a.menu as [Menu],a.menu_place as [Menu Place],a.status as [Status],a.description as [Description],a.screen_pv as [Screen Pv],a.screen_cv as [Screen Cv],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_version_release a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' revision_date is selected as stored, and image_cv and image_nv come back in whatever type
    ''' those columns hold.
    ''' </summary>
    Public Shared Function t_version_tracking(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.current_version as [Current Version],a.next_version as [Next Version],a.form_name as [Form Name],a.revision_date as [Revision Date],a.revision_by as [Revision By],a.change_type as [Change Type],a.impact as [Impact],a.status as [Status],a.change_description as [Change Description],a.image_cv as [Image Cv],a.image_nv as [Image Nv],a.sync as [Sync] ")
        sbrSQL.AppendLine("from t_version_tracking a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' category_id and category_name sit beside title and content. Condition such as "where
    ''' a.category_id = 2" limits the rows to one category.
    ''' </summary>
    Public Shared Function w_web_contents(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.category_id as [Category Id],a.category_name as [Category Name],a.title as [Title],a.content as [Content],a.sync as [Sync] ")
        sbrSQL.AppendLine("from w_web_contents a " & Condition)
        Return sbrSQL.ToString
    End Function
    ''' <summary>
    ''' The result has the key, category_name and sync, and Condition applies exactly as in the
    ''' other methods.
    ''' </summary>
    Public Shared Function w_webcontent_category(Optional Condition As String = Nothing) As String
        Dim sbrSQL As New System.Text.StringBuilder
        sbrSQL.AppendLine("Select a.id as [Record ID],a.category_name as [Category Name],a.sync as [Sync] ")
        sbrSQL.AppendLine("from w_webcontent_category a " & Condition)
        Return sbrSQL.ToString
    End Function



End Class
