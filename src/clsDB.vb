Imports System.Data.SqlServerCe

''' <summary>
''' All members are Shared and keep no state of their own. The only shared values are cn, DB_Path
''' and DB_Name, which this class reads but never assigns.
''' </summary>
Public Class clsDB

    ''' <summary>
    ''' Creates an empty, encrypted SQL Server Compact file at DB_Path &amp; DB_Name when none
    ''' exists. The two values are joined with no separator, so DB_Path must end in a path separator
    ''' for the file to land inside the folder created below. For example, "Db\" with "main.sdf"
    ''' gives Db\main.sdf, while "Db" with "main.sdf" gives Dbmain.sdf, outside the folder.
    ''' </summary>
    Public Shared Sub Create_DB()

        ' The test looks only for the file. If any file already exists at this path, it is kept as
        ' it is, and this method adds or changes no table in it. SqlCeEngine.CreateDatabase would
        ' throw if it were run against a file that is already there, so this exit must stay ahead
        ' of it.
        If My.Computer.FileSystem.FileExists(DB_Path & DB_Name) Then
            ' Because this return comes before the folder check, an existing file means DB_Path is
            ' never checked or created here and no SqlCeEngine is built. Calling Create_DB again
            ' on every start therefore costs only one file test and never touches an existing
            ' file.
            Exit Sub
        End If

        'check if directory exists
        If Not My.Computer.FileSystem.DirectoryExists(DB_Path) Then
            ' CreateDirectory also creates any missing parent folders, so a nested DB_Path needs
            ' no extra steps here.
            Call My.Computer.FileSystem.CreateDirectory(DB_Path)
        End If

        ' Create a new database
        Dim CeConnection As String = "Data Source=" & DB_Path & DB_Name & ";encryption mode=platform default;" & "Password=DB_PASSWORD_PLACEHOLDER;"
        ' The password and the encryption mode in the string above are written into the new file
        ' when it is created. Every later connection to that file must give the same password, or
        ' opening it fails. Changing either value here affects only files created after the
        ' change, never files that already exist.
        Using CeEngine As SqlCeEngine = New SqlCeEngine(CeConnection)
            ' The file has no tables after this call; the schema is added separately, one statement at
            ' a time, by Create_Table.
            CeEngine.CreateDatabase()
        End Using

    End Sub

    ''' <summary>
    ''' Runs one DDL statement. Open is called on cn here, so cn must not already be open when this
    ''' is called. Failures are not rethrown: the message is shown and control returns to the
    ''' caller. An existing table or a bad statement therefore produces a message box, and the next
    ''' table is still attempted.
    ''' </summary>
    Public Shared Sub Create_Table(ByVal Table_SQL As String)

        ' cmd is declared before the Try and set to Nothing so the Finally block can see it. If
        ' the SqlCeCommand constructor throws, cmd is still Nothing, and the Dispose call is
        ' skipped rather than failing on a null reference.
        Dim cmd As SqlCeCommand = Nothing

        ' One Try covers building the command, opening cn, running the statement and closing cn. A
        ' failure at any of these four steps ends in the same Catch and produces the same kind of
        ' message box.
        Try
            ' The command is bound to cn rather than to an object of its own. Every table
            ' statement in a run goes through that same cn, which is opened and closed once per
            ' call.
            cmd = New SqlCeCommand(Table_SQL, cn)
            ' If cn is already open when this runs, Open throws. The Catch then finds cn in the
            ' Open state and closes it, so the statement is not run and cn is left closed.
            cn.Open()
            ' SQL Server Compact runs a single statement per command. That is why each table has
            ' its own builder and its own call rather than one combined script.
            cmd.ExecuteNonQuery()
            ' Close is reached only when ExecuteNonQuery succeeds. On any failure, control jumps
            ' past this line to the Catch, which does its own closing.
            cn.Close()

        Catch ex As Exception
            ' Closing cn here lets the next Create_Table call open it again. Without this, a
            ' statement that failed after Open would leave cn open, and every later call would
            ' then fail at Open. The State check is there because, when Open itself fails, cn is
            ' not open and needs no closing.
            If cn.State = ConnectionState.Open Then cn.Close()
            ' MsgBox waits for the user to close it, so each failed statement pauses the whole run
            ' until its box is dismissed.
            MsgBox(ex.Message)
        Finally
            ' Only the command is disposed here. cn is closed but kept, because each later
            ' Create_Table call opens it again.
            If cmd IsNot Nothing Then cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Calls clsDefaultData once per listed table. Nothing here checks whether rows already exist
    ''' before each call. m_ins_policy_type, m_ins_type, m_lens and m_lens_diopter get no call here.
    ''' Of the tables outside the master list, only db_version and t_employee_list are called.
    ''' </summary>
    Public Shared Sub Insert_Default_Data()

        'Advice
        clsDefaultData.m_advice_list()

        'Area
        clsDefaultData.m_area()

        'DB Version
        clsDefaultData.db_version()

        'Email Group
        clsDefaultData.m_email_group()

        'Frame Filter
        clsDefaultData.m_frame_filter()

        'Frame Names
        clsDefaultData.m_frame_names()

        'Insurance Company
        clsDefaultData.m_ins_company()

        'OT Status
        clsDefaultData.m_ot_status()

        'Package
        clsDefaultData.m_package_list()
        ' m_package_price repeats package_code and package_name from m_package_list as text, and
        ' nothing in the schema keeps the two tables in step.
        clsDefaultData.m_package_price()

        'Patient Type
        clsDefaultData.m_patient_type()

        'payment mode
        clsDefaultData.m_payment_mode()

        'services
        clsDefaultData.m_services()

        'Surgical
        clsDefaultData.m_surgical_procedure()

        'Drug List
        clsDefaultData.m_druglists()

        'Unit
        clsDefaultData.m_medicine_unit()

        'Manufacturer Company
        clsDefaultData.m_manufacturer_company()

        'Employee list
        clsDefaultData.t_employee_list()

        'account head
        clsDefaultData.m_ac_head()

        'account sub head
        clsDefaultData.m_ac_sub_head()

        'expenses
        clsDefaultData.m_expenses()

        'm_miscellaneous
        clsDefaultData.m_miscellaneous_group()
        ' m_miscellaneous_items refers to m_miscellaneous_group through group_name text only.
        ' t_miscellaneous_stock and t_purchase_miscellaneous_items use item_category instead.
        clsDefaultData.m_miscellaneous_items()

        'user permissions
        clsDefaultData.m_user_role()

    End Sub
    ''' <summary>
    ''' Creates every table whose builder appears in this file, one statement each. Each argument is
    ''' a call to the Shared function of the same name below; VB allows the empty parentheses to be
    ''' left out. No table declares a foreign key, so the engine does not depend on the order of
    ''' these calls. Links such as mrd_no, invoice_no, drug_code, package_code and group_name are
    ''' plain text columns that the application must keep matched itself. The statements run outside
    ''' any transaction: if one fails, the tables before it remain and the ones after it still run,
    ''' which can leave a partial schema.
    ''' </summary>
    Public Shared Sub Create_All_Tables()

        'blog
        Create_Table(b_blog_category)
        ' Each builder runs before its Create_Table call, so the SQL text exists before Open is
        ' tried. All 75 builders in this file are listed once each. Running this method a second
        ' time against the same file therefore shows 75 message boxes, one for each table that
        ' already exists, and changes nothing.
        Create_Table(b_blog_content)

        'version
        Create_Table(db_version)

        'master tables
        Create_Table(m_ac_head)
        Create_Table(m_ac_sub_head)
        Create_Table(m_advice_list)
        Create_Table(m_area)
        ' m_druglists is the master list here that carries drug_code. t_drugs, t_drugs_price and
        ' t_drugs_with_packages, created further down, repeat that code as text. None of them
        ' needs this line to run first.
        Create_Table(m_druglists)
        Create_Table(m_email_group)
        Create_Table(m_expenses)
        Create_Table(m_frame_filter)
        Create_Table(m_frame_names)
        Create_Table(m_ins_company)
        Create_Table(m_ins_policy_type)
        Create_Table(m_ins_type)
        Create_Table(m_lens)
        Create_Table(m_lens_diopter)
        Create_Table(m_manufacturer_company)
        Create_Table(m_medicine_unit)
        Create_Table(m_miscellaneous_group)
        ' m_miscellaneous_items is created right after m_miscellaneous_group, but the only link
        ' between them is group_name text. Swapping these two calls would leave the resulting
        ' schema the same.
        Create_Table(m_miscellaneous_items)
        Create_Table(m_ot_status)
        Create_Table(m_package_list)
        Create_Table(m_package_price)
        Create_Table(m_patient_type)
        Create_Table(m_payment_mode)
        Create_Table(m_services)
        Create_Table(m_surgical_procedure)
        ' m_user_role is created well before t_role_permission and t_users further down. The
        ' engine accepts either order because t_role_permission.role_name is plain text.
        Create_Table(m_user_role)

        'sync status
        Create_Table(sync_status)

        'transaction tables
        Create_Table(t_attendance)
        ' t_balance, t_billing and t_billing_items are three separate statements. If one fails,
        ' the others are still created, so a file can end up holding t_billing without
        ' t_billing_items.
        Create_Table(t_balance)
        Create_Table(t_billing)
        Create_Table(t_billing_items)
        Create_Table(t_dchamber)
        Create_Table(t_drugs)
        Create_Table(t_drugs_price)
        Create_Table(t_drugs_with_packages)
        Create_Table(t_drugstock_entry)
        Create_Table(t_email_list)
        Create_Table(t_employee_list)
        Create_Table(t_expenses_details)
        Create_Table(t_feedback)
        Create_Table(t_frame_price)
        Create_Table(t_framestock_entry)
        Create_Table(t_framestocks)
        Create_Table(t_fy_expenses)
        Create_Table(t_lens_dioptor_stock)
        Create_Table(t_lens_price)
        Create_Table(t_lensstock_entry)
        Create_Table(t_license_key)
        Create_Table(t_meeting_details)
        Create_Table(t_miscellaneous_price)
        Create_Table(t_miscellaneous_stock)
        Create_Table(t_new_medicine)
        Create_Table(t_optical)
        Create_Table(t_optom_1)
        Create_Table(t_optometrist)
        Create_Table(t_ot)
        Create_Table(t_otcounselling)
        Create_Table(t_patient)
        Create_Table(t_patient_followup)
        Create_Table(t_patient_insurance)
        Create_Table(t_pcbtest)
        Create_Table(t_purchase_miscellaneous_items)
        Create_Table(t_purchase_register)
        Create_Table(t_report_header)
        Create_Table(t_role_permission)
        Create_Table(t_timesheet)
        Create_Table(t_to_do_list)
        Create_Table(t_users)
        Create_Table(t_version_release)
        Create_Table(t_version_tracking)
        Create_Table(w_web_contents)
        ' This is the last statement. When Create_All_Tables returns, cn has been closed after
        ' every call, whether that statement succeeded or failed, so cn is not left open by this
        ' method.
        Create_Table(w_webcontent_category)

    End Sub
    ''' <summary>
    ''' Each builder below returns one CREATE TABLE statement as text and executes nothing. Every
    ''' table has an int IDENTITY(1,1) key named id or slno. Keys therefore start at 1 in every new
    ''' file, and the same key values recur across separate database files; an int key tops out at
    ''' 2,147,483,647. Every column not marked NOT NULL may be left out on insert and then holds
    ''' NULL. No column has a UNIQUE constraint, so the engine accepts duplicate codes, names and
    ''' mrd_no values.
    ''' </summary>
    Public Shared Function b_blog_category() As String

        ' Each builder makes a new StringBuilder and returns its text. Calling a builder twice
        ' gives two equal, independent strings, and nothing is kept between calls.
        Dim sbQuery As New System.Text.StringBuilder
        ' AppendLine ends every piece with Environment.NewLine, so the returned statement spans
        ' several lines. The engine treats those line breaks as whitespace inside the CREATE
        ' TABLE.
        sbQuery.AppendLine("CREATE TABLE b_blog_category (")
        ' Every column name in this file is wrapped in square brackets. This lets names such as
        ' [type], [name], [status], [module] and [password] be used even where they collide with
        ' SQL keywords. Table names after CREATE TABLE carry no brackets, so a new table named
        ' after a keyword would need them added.
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' cat_id is text here and in b_blog_content, so matching a post to its category compares
        ' nvarchar(50) values. w_web_contents links to its category by an int category_id instead.
        sbQuery.AppendLine("  [cat_id] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [category_name] nvarchar(100) DEFAULT NULL,")
        ' sync in every table is a nullable int with no default. A row inserted without it holds
        ' NULL rather than 0, so a filter such as sync = 0 does not match that row.
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        ' The last column line has no trailing comma before this closing parenthesis. Adding a
        ' column after it means adding a comma to the line above as well. Otherwise the CREATE
        ' TABLE fails to parse, and Create_Table only shows the error in a message box while the
        ' other tables are still created.
        sbQuery.AppendLine(")")
        Return sbQuery.ToString

    End Function

    ''' <summary>
    ''' cat_name repeats b_blog_category.category_name at the same 100-character width, so a copied
    ''' name always fits. A later rename in the category table leaves the copy stored here
    ''' unchanged.
    ''' </summary>
    Public Shared Function b_blog_content() As String

        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE b_blog_content (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [cat_id] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [cat_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [user_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [title] nvarchar(150) DEFAULT NULL,")
        ' content holds at most 400 characters, the same as w_web_contents.content. A longer post
        ' body does not fit in one row.
        sbQuery.AppendLine("  [content] nvarchar(400) DEFAULT NULL,")
        sbQuery.AppendLine("  [written_by] nvarchar(100) DEFAULT NULL,")
        ' post_date is datetime, but entry_time is nvarchar(100), so only post_date compares and
        ' sorts as a date.
        sbQuery.AppendLine("  [post_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [entry_time] nvarchar(100) DEFAULT NULL,")
        ' publish is free text of up to 50 characters rather than a bit. A filter on published
        ' posts must match the exact stored word, including its case if the comparison is case
        ' sensitive.
        sbQuery.AppendLine("  [publish] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString

    End Function

    ''' <summary>
    ''' The table, its value column and this builder all share the name db_version, so a query reads
    ''' db_version.db_version. The value is an int, so it can be compared numerically.
    ''' </summary>
    Public Shared Function db_version() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE db_version (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Nothing limits this table to one row. With several rows, a reader that wants one version
        ' must choose among them, for example with MAX(db_version) or the row with the highest id.
        sbQuery.AppendLine("  [db_version] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' group_code is kept only in this table. m_ac_sub_head and t_fy_expenses carry group_name but
    ''' no group_code, so the code cannot be used to join to either of them.
    ''' </summary>
    Public Shared Function m_ac_head() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ac_head (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [group_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' This table refers to m_ac_head only through the text in group_name. t_fy_expenses repeats
    ''' group_name, head_name and sub_head_name as text, so renaming a head in one table does not
    ''' change the others.
    ''' </summary>
    Public Shared Function m_ac_sub_head() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ac_sub_head (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        ' t_fy_expenses has no sub_head column; it has sub_group and sub_head_name. head_name and
        ' sub_head_name are 100 characters here and 200 there, so values copied into t_fy_expenses
        ' always fit.
        sbQuery.AppendLine("  [head_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sub_head] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sub_head_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' A single advice entry is limited to 100 characters, while the advice columns of t_dchamber
    ''' and t_ot hold 250. Text taken from this list fits there, but 250-character advice does not
    ''' fit back here.
    ''' </summary>
    Public Shared Function m_advice_list() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_advice_list (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [advice_list] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_area() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_area (")
        ' The key here is named slno rather than id. The same holds in m_frame_filter,
        ' m_manufacturer_company, m_miscellaneous_items, m_package_list, t_employee_list and
        ' t_new_medicine, so code that looks up rows by key must use each table's own key name.
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' area_name is NOT NULL with no default, so every insert into m_area must supply it; an
        ' empty string is accepted, NULL is not.
        sbQuery.AppendLine("  [area_name] nvarchar(100) NOT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_druglists() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_druglists (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' alphabet (10 characters) and serial (int) are stored apart from drug_code. Nothing here
        ' derives one from another, so a row may hold a serial or letter that does not match its
        ' code.
        sbQuery.AppendLine("  [alphabet] nvarchar(10) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [drug_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [drug_name] nvarchar(150) DEFAULT NULL,")
        ' generic_name and brand_name allow 300 characters and used_for 400. These are among the
        ' widest columns in the master tables, far wider than the 100 to 150 characters drug names
        ' get elsewhere.
        sbQuery.AppendLine("  [generic_name] nvarchar(300) DEFAULT NULL,")
        sbQuery.AppendLine("  [brand_name] nvarchar(300) DEFAULT NULL,")
        sbQuery.AppendLine("  [used_for] nvarchar(400) DEFAULT NULL,")
        sbQuery.AppendLine("  [source] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' group_name matches the 100-character group_name in t_email_list. Because the list refers to
    ''' its group only by this text, renaming a group here leaves its addresses under the old name.
    ''' </summary>
    Public Shared Function m_email_group() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_email_group (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_expenses() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_expenses (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' An expense name can be 150 characters here but only 100 in t_expenses_details.exp_name.
        ' A name of 101 to 150 characters from this list does not fit there.
        sbQuery.AppendLine("  [expenses] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_frame_filter() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_frame_filter (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Each row pairs a filter name with one value, both text. Values for different filters
        ' share this one table and are told apart only by the filter text, so a misspelt filter
        ' creates a separate group.
        sbQuery.AppendLine("  [filter] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [filter_value] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_frame_names() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_frame_names (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [frame_code] nvarchar(100) DEFAULT NULL,")
        ' frame_name is 100 characters here and in t_framestock_entry and t_framestocks, but 120
        ' in t_frame_price. Names copied from this table fit all three.
        sbQuery.AppendLine("  [frame_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_ins_company() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ins_company (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' company_name is the same 100-character width as t_patient_insurance.insurance_company.
        ' If that column holds names from this list, they fit, and a rename here does not reach
        ' rows already stored there.
        sbQuery.AppendLine("  [company_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' policy_type here and insurance_type in m_ins_type are 100 characters, the same widths as the
    ''' columns of those names in t_patient_insurance. That table keeps them as plain text with no
    ''' link back to either master table.
    ''' </summary>
    Public Shared Function m_ins_policy_type() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ins_policy_type (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [policy_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_ins_type() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ins_type (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [insurance_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_lens() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_lens (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' lens_code allows 100 characters here and in t_lens_price, but only 50 in
        ' t_lens_dioptor_stock and t_lensstock_entry. A code of 51 to 100 characters fits this
        ' list but not the two stock tables.
        sbQuery.AppendLine("  [lens_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_lens_diopter() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_lens_diopter (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' dioptor is text, so readings sort by characters; for example, '10.00' sorts ahead of
        ' '2.00'. Numeric ordering or range tests need a conversion in the query.
        sbQuery.AppendLine("  [dioptor] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_manufacturer_company() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_manufacturer_company (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Both a code and a name are kept here, but t_drugs and t_drugstock_entry have a single
        ' 100-character manufacturer column. Either field from this table fits that width.
        sbQuery.AppendLine("  [company_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [company_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_medicine_unit() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_medicine_unit (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' unit_name is 100 characters, the same width as uom in t_drugs and t_drugs_price.
        sbQuery.AppendLine("  [unit_name] nvarchar(100) DEFAULT NULL,")
        ' quantity_per_unit is an int, so a unit can only hold a whole count of retail pieces.
        sbQuery.AppendLine("  [quantity_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_miscellaneous_group() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_miscellaneous_group (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Both group_name and allow_sale must be given on every insert. allow_sale is text and
        ' holds at most 10 characters.
        sbQuery.AppendLine("  [group_name] nvarchar(100) NOT NULL,")
        sbQuery.AppendLine("  [allow_sale] nvarchar(10) NOT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_miscellaneous_items() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_miscellaneous_items (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' group_name is nullable here, although it is NOT NULL in m_miscellaneous_group. An item
        ' may therefore be stored with no group at all.
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        ' item_code is 100 characters, matching item_code in t_miscellaneous_price,
        ' t_miscellaneous_stock and t_purchase_miscellaneous_items, so a code moves between these
        ' tables without truncation.
        sbQuery.AppendLine("  [item_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_ot_status() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_ot_status (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Values here can be 100 characters, while t_ot.status holds only 20. If statuses from
        ' this list are written to that column, any longer than 20 characters do not fit.
        sbQuery.AppendLine("  [ot_status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_package_list() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_package_list (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' package_code and package_name are repeated as text at the same 100-character width in
        ' m_package_price and t_drugs_with_packages. t_ot and t_patient keep only package_name,
        ' also 100 characters.
        sbQuery.AppendLine("  [package_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [package_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_package_price() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_package_price (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [package_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [package_name] nvarchar(100) DEFAULT NULL,")
        ' price is an int, so only whole amounts fit: 499 can be stored, but 499.50 loses its
        ' fraction. The same limit applies to every money column in this file, including rate,
        ' mrp, total, amount, discount, balance and the cost, mrp and profit columns. The largest
        ' value any of them can hold is 2,147,483,647.
        sbQuery.AppendLine("  [price] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_patient_type() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_patient_type (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' patient_type is 100 characters here but 50 in t_patient. A type name of 51 to 100
        ' characters can be listed here but does not fit t_patient.patient_type.
        sbQuery.AppendLine("  [patient_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_payment_mode() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_payment_mode (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' payment_mode matches the 100-character payment_mode columns of t_balance and t_patient,
        ' so a listed mode always fits either table.
        sbQuery.AppendLine("  [payment_mode] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_services() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_services (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' service_name is 100 characters, the same width as t_patient.services.
        sbQuery.AppendLine("  [service_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_surgical_procedure() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_surgical_procedure (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Entries here hold 100 characters, while t_ot.surgical_procedure holds 200. One listed
        ' procedure always fits there, with room for more text.
        sbQuery.AppendLine("  [surgical_procedure] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function m_user_role() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE m_user_role (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' role_name must be supplied on insert. t_role_permission refers to it by the same text in
        ' a nullable column, so renaming a role here leaves its permission rows under the old
        ' name.
        sbQuery.AppendLine("  [role_name] nvarchar(100) NOT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function sync_status() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE sync_status (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Each row pairs an int local_value with an int server_value for a named table and
        ' identity column. Both are int because every key in this file is an int identity.
        ' table_name and identity_column are free text, so renaming a table or key column leaves
        ' existing rows pointing at the old name.
        sbQuery.AppendLine("  [pc_ref_no] nvarchar(100) DEFAULT NULL,")
        ' user_id and pc_ref_no are free text with no constraint. The same pair of columns appears
        ' in t_fy_expenses and t_patient_insurance, and pc_ref_no also appears in t_feedback and
        ' t_license_key.
        sbQuery.AppendLine("  [user_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [table_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [identity_column] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [local_value] int DEFAULT NULL,")
        sbQuery.AppendLine("  [server_value] int DEFAULT NULL,")
        ' flag is at most 10 characters of text, not a bit or int, so checks on it compare strings
        ' and must match the stored spelling exactly.
        sbQuery.AppendLine("  [flag] nvarchar(10) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_attendance() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_attendance (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_group] nvarchar(50) DEFAULT NULL,")
        ' emp_id and emp_group are 50 characters here but 100 in t_employee_list, t_timesheet and
        ' t_to_do_list. A longer id or group from the employee list does not fit an attendance
        ' row.
        sbQuery.AppendLine("  [emp_id] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_name] nvarchar(100) DEFAULT NULL,")
        ' attendance_date is datetime, and attendance_time is separate text. Filtering by day
        ' works on the date column alone, while times order by characters.
        sbQuery.AppendLine("  [attendance_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [attendance_time] nvarchar(100) DEFAULT NULL,")
        ' status holds at most 20 characters, the shortest status column except the 20 in t_ot. A
        ' longer word does not fit.
        sbQuery.AppendLine("  [status] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_balance() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_balance (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Like every datetime column in this file, payment_date holds dates from 1753 onward only.
        ' A value earlier than that, such as an unset VB Date in year 1, cannot be stored.
        sbQuery.AppendLine("  [payment_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [invoice_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [payment_mode] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [narration] nvarchar(100) DEFAULT NULL,")
        ' Nothing in the schema ties the amount columns together. A row with bill_amount 1000,
        ' discount 100, advance 500 and balance 0 is accepted as written. A rule such as balance =
        ' 1000 - 100 - 500 = 400 is kept only by the code that writes the row.
        sbQuery.AppendLine("  [bill_amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [discount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [credit_amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [debit_amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [advance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [due] int DEFAULT NULL,")
        sbQuery.AppendLine("  [balance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_billing() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_billing (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' bill_to is free text, and mrd_no is nullable, so a bill may be stored without any
        ' patient number at all.
        sbQuery.AppendLine("  [bill_to] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [invoice_no] nvarchar(100) DEFAULT NULL,")
        ' t_billing and t_billing_items share invoice_no as text, with no constraint between them.
        ' Deleting or renumbering a bill does not touch its item rows.
        sbQuery.AppendLine("  [bill_date] datetime DEFAULT NULL,")
        ' total, discount, advance and balance are separate ints. For a total of 1200 with
        ' discount 200 and advance 500, the row holds a balance of 500 only if the writer computes
        ' and stores it.
        sbQuery.AppendLine("  [total] int DEFAULT NULL,")
        sbQuery.AppendLine("  [discount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [advance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [balance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_billing_items() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_billing_items (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [bill_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [invoice_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        ' patient_name is copied into each item row next to mrd_no. An edit to the name in
        ' t_patient does not reach rows already stored here.
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        ' slno here is an ordinary nullable int, not the identity key it is in m_area,
        ' t_employee_list and other tables; the key of this table is id.
        sbQuery.AppendLine("  [slno] int DEFAULT NULL,")
        sbQuery.AppendLine("  [item_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [particular] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [batch_no] nvarchar(100) DEFAULT NULL,")
        ' amount is stored, not computed. With rate 120 and quantity 3, the row holds 360 only if
        ' that figure is written, and a later change to rate or quantity leaves amount as it was.
        sbQuery.AppendLine("  [rate] int DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [quantity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_dchamber() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_dchamber (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' exm_date is datetime, while in_time beside it is nvarchar(50). Visits on one day can be
        ' selected by date, but their times order only as text.
        sbQuery.AppendLine("  [exm_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [doctor_id] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [doctor_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [in_time] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [founds] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [disc] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [cdr] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [macula] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [vessels] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [periphery] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [investigation] nvarchar(250) DEFAULT NULL,")
        ' ot_require is text of at most 10 characters, not a bit. Tests on it compare the stored
        ' word, and NULL matches neither a yes nor a no value.
        sbQuery.AppendLine("  [ot_require] nvarchar(10) DEFAULT NULL,")
        sbQuery.AppendLine("  [advice] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_drugs() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_drugs (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [drug_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [drug_name] nvarchar(120) DEFAULT NULL,")
        sbQuery.AppendLine("  [batch_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [manufacturer] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' retail_quantity_per_unit, unit_stock_balance and retail_stock_balance are stored
        ' separately. With 10 pieces per unit, 3 full units and 30 pieces agree, but the schema
        ' accepts any combination, so keeping them in step is left to the code that updates stock.
        sbQuery.AppendLine("  [retail_quantity_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [unit_stock_balance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [retail_stock_balance] int DEFAULT NULL,")
        ' alert_value is a nullable int. Comparing a stock balance with a NULL alert_value yields
        ' unknown, so such a row matches neither balance < alert_value nor balance >= alert_value.
        sbQuery.AppendLine("  [alert_value] int DEFAULT NULL,")
        ' mfg_date and exp_date are text here, so they sort and compare by characters, not as
        ' dates. t_new_medicine holds the same fields as datetime. exp_month and exp_year are ints
        ' and compare as numbers.
        sbQuery.AppendLine("  [mfg_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_month] int DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_year] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_updated] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_drugs_price() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_drugs_price (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [drug_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [drug_name] nvarchar(120) DEFAULT NULL,")
        sbQuery.AppendLine("  [batch_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [manufacturer] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom_qty] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_cat] int DEFAULT NULL,")
        ' Per-unit and per-piece prices are stored side by side. With uom_qty 10 and cost_per_unit
        ' 85, the cost per piece would be 8.5, which an int column cannot hold, so the stored
        ' per-piece figure cannot equal 85 / 10 exactly.
        sbQuery.AppendLine("  [cost_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_unit] int DEFAULT NULL,")
        ' profit_per_unit and profit_per_pcs are stored, not derived. A cost of 80 and an mrp of
        ' 100 give a profit of 20 in the row only if the writer stores 20.
        sbQuery.AppendLine("  [profit_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_drugs_with_packages() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_drugs_with_packages (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [package_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [package_name] nvarchar(100) DEFAULT NULL,")
        ' serial is a nullable int with no uniqueness, so two drug rows of one package may share a
        ' value or leave it empty.
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [drug_code] nvarchar(100) DEFAULT NULL,")
        ' drug_name allows 100 characters here, 120 in t_drugs and t_drugs_price, and 150 in
        ' m_druglists. A longer name copied in from those tables does not fit here.
        sbQuery.AppendLine("  [drug_name] nvarchar(100) DEFAULT NULL,")
        ' instruction allows 200 characters per drug row, so each drug in a package carries its
        ' own instruction text.
        sbQuery.AppendLine("  [instruction] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_drugstock_entry() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_drugstock_entry (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' indent_no allows 50 characters here and in t_framestock_entry and t_lensstock_entry, but
        ' 100 in t_purchase_register and t_purchase_miscellaneous_items. A longer indent number
        ' from the register does not fit these entry rows.
        sbQuery.AppendLine("  [indent_no] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        ' item_code is 50 characters, while drug_code in t_drugs and m_druglists is 100. If
        ' item_code holds drug codes, one of 51 to 100 characters does not fit here.
        sbQuery.AppendLine("  [item_code] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [manufacturer] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [batch_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [rate] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp] int DEFAULT NULL,")
        sbQuery.AppendLine("  [quantity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' total is stored, not computed from rate and quantity. With rate 45 and quantity 20, the
        ' row holds 900 only if that value is written.
        sbQuery.AppendLine("  [total] int DEFAULT NULL,")
        ' supplier_id is 50 characters here but 100 in t_framestock_entry, t_lensstock_entry,
        ' t_purchase_miscellaneous_items and t_purchase_register.
        sbQuery.AppendLine("  [supplier_id] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_email_list() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_email_list (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [person_name] nvarchar(100) DEFAULT NULL,")
        ' email_id is not unique. One address listed under two groups is two rows, and the same
        ' address can be entered twice in one group.
        sbQuery.AppendLine("  [email_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_employee_list() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_employee_list (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' emp_id is a nullable, non-unique text column. t_attendance, t_timesheet and t_to_do_list
        ' each have an emp_id column of their own with no constraint back to this table.
        sbQuery.AppendLine("  [emp_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_group] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [designation] nvarchar(100) DEFAULT NULL,")
        ' address is 100 characters here, while t_patient.address allows 200.
        sbQuery.AppendLine("  [address] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [city] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [email] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [contact_no] nvarchar(100) DEFAULT NULL,")
        ' joining_date, date_of_birth and anniversary_date are datetime, so they compare as dates;
        ' NULL is allowed in each.
        sbQuery.AppendLine("  [joining_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [date_of_birth] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [anniversary_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function
    Public Shared Function t_expenses_details() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_expenses_details (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' exp_id is an int, while t_fy_expenses identifies expenses by name text; no constraint
        ' ties exp_id to m_expenses.id.
        sbQuery.AppendLine("  [exp_id] int DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_date] datetime DEFAULT NULL,")
        ' amount_paid is an int, so it stores whole amounts only, in the same way as the other
        ' money columns.
        sbQuery.AppendLine("  [amount_paid] int DEFAULT NULL,")
        sbQuery.AppendLine("  [description] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_feedback() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_feedback (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [pc_ref_no] nvarchar(100) DEFAULT NULL,")
        ' feedback_date is text, not datetime, so ordering by it is by characters.
        sbQuery.AppendLine("  [feedback_date] nvarchar(100) DEFAULT NULL,")
        ' type is free text of up to 50 characters; nothing limits it to a fixed set of values.
        sbQuery.AppendLine("  [type] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [designation] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [contact_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [email_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [feedback_title] nvarchar(100) DEFAULT NULL,")
        ' feedback and status_remarks each allow 250 characters, while feedback_title allows 100.
        sbQuery.AppendLine("  [feedback] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [status_remarks] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_frame_price() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_frame_price (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [frame_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [frame_name] nvarchar(120) DEFAULT NULL,")
        ' Frames are priced per piece only. Unlike t_drugs_price and t_lens_price, this table has
        ' no uom, no unit quantity and no per-unit cost, mrp or profit columns.
        sbQuery.AppendLine("  [price_cat] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_framestock_entry() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_framestock_entry (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [indent_no] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [frame_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [frame_name] nvarchar(100) DEFAULT NULL,")
        ' The frame kind is frame_type here but type in t_framestocks. Copying a row from this
        ' entry table into the stock table must map frame_type to type.
        sbQuery.AppendLine("  [frame_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [shape] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [material] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [style] nvarchar(100) DEFAULT NULL,")
        ' rate, mrp, quantity and total are separate ints. With rate 300 and quantity 4, total
        ' holds 1200 only if it is written.
        sbQuery.AppendLine("  [rate] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp] int DEFAULT NULL,")
        sbQuery.AppendLine("  [quantity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [total] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_framestocks() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_framestocks (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [frame_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [frame_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [shape] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [material] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [style] nvarchar(100) DEFAULT NULL,")
        ' Frame stock is a single available_quantity count, not the unit and retail pair used in
        ' t_drugs, t_lens_dioptor_stock and t_miscellaneous_stock.
        sbQuery.AppendLine("  [available_quantity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [alert_value] int DEFAULT NULL,")
        ' In this table sync comes before price_updated, unlike the other stock tables. Code that
        ' reads columns by position rather than by name must allow for this order.
        sbQuery.AppendLine("  [sync] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_updated] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_fy_expenses() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_fy_expenses (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' fy and fy_month are text, so ordering by them follows character order rather than number
        ' order; for example, '10' sorts before '9'.
        sbQuery.AppendLine("  [fy] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [fy_month] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [group_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [head_name] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sub_group] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sub_head_name] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [expense_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [expense_details] nvarchar(100) DEFAULT NULL,")
        ' amount is one int per row. Totals for a month or year come from summing these rows, and
        ' no running total is stored.
        sbQuery.AppendLine("  [amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [pc_ref_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [user_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_lens_dioptor_stock() As String
        Dim sbQuery As New System.Text.StringBuilder
        ' The table and its dioptor column use this spelling, while the master table is
        ' m_lens_diopter. Queries must use each name exactly as it is created.
        sbQuery.AppendLine("CREATE TABLE t_lens_dioptor_stock (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [lens_code] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_name] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [dioptor] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' As in t_drugs, the per-unit count and the two balances are stored apart. Nothing keeps
        ' unit and retail balances consistent with retail_quantity_per_unit.
        sbQuery.AppendLine("  [retail_quantity_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [unit_stock_balance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [retail_stock_balance] int DEFAULT NULL,")
        sbQuery.AppendLine("  [alert_value] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_updated] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_lens_price() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_lens_price (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' lens_code is 100 characters here, as in m_lens, but 50 in t_lens_dioptor_stock. A price
        ' row may carry a code that the stock table cannot hold.
        sbQuery.AppendLine("  [lens_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_name] nvarchar(120) DEFAULT NULL,")
        ' The column is spelled diopter here but dioptor in t_lens_dioptor_stock,
        ' t_lensstock_entry and m_lens_diopter. Queries matching lens rows across these tables
        ' must use each table's own spelling.
        sbQuery.AppendLine("  [diopter] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom_qty] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_cat] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_lensstock_entry() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_lensstock_entry (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [indent_no] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_code] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_name] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_name] nvarchar(100) DEFAULT NULL,")
        ' dioptor here allows 10 characters, while dioptor in t_lens_dioptor_stock and
        ' m_lens_diopter allows 50. A value longer than 10 characters taken from those tables does
        ' not fit here.
        sbQuery.AppendLine("  [dioptor] nvarchar(10) DEFAULT NULL,")
        ' The purchase rate is p_rate here, rate in t_drugstock_entry and t_framestock_entry, and
        ' purchase_rate in t_purchase_miscellaneous_items. Code reading purchases from several
        ' tables must map each name.
        sbQuery.AppendLine("  [p_rate] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp] int DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' The count is quantity_purchased here but quantity in the other stock entry tables, and
        ' amount here where t_drugstock_entry and t_framestock_entry use total.
        sbQuery.AppendLine("  [quantity_purchased] int DEFAULT NULL,")
        sbQuery.AppendLine("  [amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_license_key() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_license_key (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' company_id is text, not an int, so it matches other values only as a string.
        sbQuery.AppendLine("  [company_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [company_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [pc_ref_no] nvarchar(100) DEFAULT NULL,")
        ' The column is spelled licence_key, while the table is t_license_key. Queries must use
        ' the column name as it is created.
        sbQuery.AppendLine("  [licence_key] nvarchar(100) DEFAULT NULL,")
        ' activation_date and expiry_date are nvarchar, so any date logic must parse them first;
        ' comparing them as text follows character order, not calendar order. key_validity and
        ' grace_days are ints and compare as numbers.
        sbQuery.AppendLine("  [activation_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [expiry_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [key_validity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [grace_days] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_meeting_details() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_meeting_details (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [meeting_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [meeting_subject] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [time_period] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [participants] nvarchar(200) DEFAULT NULL,")
        ' meeting_summary, at 500 characters, is the widest column in this file. participants is a
        ' single 200-character text field rather than one row per person.
        sbQuery.AppendLine("  [meeting_summary] nvarchar(500) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_miscellaneous_price() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_miscellaneous_price (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [item_category] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' The unit quantity is uom_quantity here but uom_qty in t_drugs_price, t_lens_price and
        ' t_purchase_miscellaneous_items.
        sbQuery.AppendLine("  [uom_quantity] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_cat] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_unit] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [profit_per_pcs] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_miscellaneous_stock() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_miscellaneous_stock (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [item_category] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [item_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [quantity_per_unit] int DEFAULT NULL,")
        ' The balances are unit_stock_bal and retail_stock_bal here, not unit_stock_balance and
        ' retail_stock_balance as in t_drugs and t_lens_dioptor_stock. The per-unit count is
        ' quantity_per_unit rather than retail_quantity_per_unit.
        sbQuery.AppendLine("  [unit_stock_bal] int DEFAULT NULL,")
        sbQuery.AppendLine("  [retail_stock_bal] int DEFAULT NULL,")
        sbQuery.AppendLine("  [alert_value] int DEFAULT NULL,")
        sbQuery.AppendLine("  [price_updated] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_new_medicine() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_new_medicine (")
        sbQuery.AppendLine("  [slno] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [item_code] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [batch_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' mfg_date and exp_date are datetime here, unlike the text columns of the same names in
        ' t_drugs, so copying between the two tables needs parsing in one direction.
        sbQuery.AppendLine("  [mfg_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [alert_value] int DEFAULT NULL,")
        ' Stock here is a single quantity_available count, not the unit and retail pair kept in
        ' t_drugs.
        sbQuery.AppendLine("  [quantity_available] int DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_month] int DEFAULT NULL,")
        sbQuery.AppendLine("  [exp_year] int DEFAULT NULL,")
        ' mfg_month, mfg_year, exp_month and exp_year sit next to the full mfg_date and exp_date.
        ' Nothing derives one from the other, so an exp_date in month 3 stored with exp_month 4 is
        ' accepted.
        sbQuery.AppendLine("  [mfg_month] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mfg_year] int DEFAULT NULL,")
        sbQuery.AppendLine("  [cost_price] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' Prescription values (dsph, dcyl, axis, add, pd) are kept as text, so sums or comparisons on
    ''' them need a conversion first.
    ''' </summary>
    Public Shared Function t_optical() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_optical (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [opt_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [optical_person] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        ' order_no is text of up to 100 characters with no uniqueness, so two orders may share a
        ' number.
        sbQuery.AppendLine("  [order_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_pd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_pd] nvarchar(100) DEFAULT NULL,")
        ' tpd is stored apart from re_pd and le_pd. Since all three are text, a total such as 31 +
        ' 32 = 63 is neither computed nor checked by the schema.
        sbQuery.AppendLine("  [tpd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [lens_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [frame_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [lab] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_optom_1() As String
        Dim sbQuery As New System.Text.StringBuilder
        ' Every clinical field here is nvarchar(100) text, so numeric readings sort by characters.
        ' Many fields repeat t_optometrist under different spellings, such as tn_r against tnr and
        ' dilate_r against dilateR. Queries moving data between the two tables must map each name.
        sbQuery.AppendLine("CREATE TABLE t_optom_1 (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [optom_date] datetime DEFAULT NULL,")
        ' The staff columns are spelled optomiest_id and optomiest_name here, while t_optometrist
        ' uses optometrist_id and optometrist_name.
        sbQuery.AppendLine("  [optomiest_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [optomiest_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [in_time] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [type_of_complain] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [past_history] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [c_sys_med] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [c_oph_med] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [allergy] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [external_exm] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [pf_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [pf_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [ocular_muscle] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [distant_direct_oph_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [distant_direct_oph_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [abnormal_head_posture] nvarchar(100) DEFAULT NULL,")
        ' The row has both nct_od/nct_os and re_nct/le_nct, and likewise at_od/at_os and
        ' re_at/le_at. The schema keeps each pair separately, so the two may hold different
        ' values.
        sbQuery.AppendLine("  [nct_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [nct_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [at_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [at_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [duct_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [duct_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [reguration_r] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [reguration_l] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [field_testing_od] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [field_testing_os] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_unaided] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_unaided] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_glass] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_glass] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_pinhole] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_pinhole] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [co] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [examination] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [ant_segment] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [eom] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [coverage] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_nct] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_nct] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_at] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_at] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_st] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_st] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_vn] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_vn] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_prism] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_prism] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_nv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_nv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_pd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_pd] nvarchar(100) DEFAULT NULL,")
        ' The p_ columns repeat the re_/le_ set above in the same row: dsph, dcyl, axis, vn,
        ' prism, add, nv and pd for both eyes, 16 columns each. Nothing copies values between the
        ' two sets.
        sbQuery.AppendLine("  [p_re_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_dsph] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_dcyl] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_axis] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_vn] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_vn] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_prism] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_prism] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_add] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_nv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_nv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_re_pd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [p_le_pd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [tn_r] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [tn_l] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [syr_r] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [syr_l] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [us] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [dilate_r] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [dilate_l] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [npd] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [bp] nvarchar(100) DEFAULT NULL,")
        ' remarks allows 200 characters, twice the width of the clinical fields above it.
        sbQuery.AppendLine("  [remarks] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_optometrist() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_optometrist (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [opt_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [in_time] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [optometrist_id] nvarchar(50) DEFAULT NULL,")
        ' optometrist_name allows only 50 characters, while doctor_name and counsellor_name
        ' elsewhere allow 100.
        sbQuery.AppendLine("  [optometrist_name] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_unaided] nvarchar(50) DEFAULT NULL,")
        ' re_unaided allows 50 characters, but le_unaided and most eye columns after it allow only
        ' 20. A reading that fits the right-eye column may not fit the left.
        sbQuery.AppendLine("  [le_unaided] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_glass] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_glass] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_pinhole] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_pinhole] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [co] nvarchar(20) DEFAULT NULL,")
        ' complain_type allows 220 characters, wider than every other text column of this table
        ' except past_history.
        sbQuery.AppendLine("  [complain_type] nvarchar(220) DEFAULT NULL,")
        sbQuery.AppendLine("  [other_complain] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [examination] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [ant_segment] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [eom] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [coverage] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dsph] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_dcyl] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_axis] nvarchar(20) DEFAULT NULL,")
        ' This table has re_vision and le_vision and no prism or nv columns, while t_optom_1 has
        ' re_vn, re_prism and re_nv instead. Data moved between them has no place for the extra
        ' fields.
        sbQuery.AppendLine("  [re_vision] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dsph] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_dcyl] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_axis] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_vision] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_add] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_add] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_pd] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_pd] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [npd] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [tnr] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [tnl] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [syrr] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [syrl] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [us] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [dilateR] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [dilateL] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_nct] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_nct] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_at] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_at] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [re_st] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [le_st] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [bp] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [past_history] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_ot() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_ot (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [ot_date] datetime DEFAULT NULL,")
        ' slno here is an ordinary nullable int; id is the key. Because nothing in the schema
        ' keeps slno unique, repeated values are accepted.
        sbQuery.AppendLine("  [slno] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [doctor_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [in_time] nvarchar(50) DEFAULT NULL,")
        ' operated_eye is free text of up to 100 characters, not a fixed code, so filters must
        ' match the stored word.
        sbQuery.AppendLine("  [operated_eye] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [systemic_diseases] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [surgical_procedure] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [special_precautions] nvarchar(100) DEFAULT NULL,")
        ' discharge_time is text, while ot_date is datetime. Durations cannot be computed in a
        ' query without parsing it first.
        sbQuery.AppendLine("  [discharge_time] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [advice] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [package_name] nvarchar(100) DEFAULT NULL,")
        ' package_price is an int here, as in t_otcounselling, but text in t_patient.
        sbQuery.AppendLine("  [package_price] int DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(20) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_otcounselling() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_otcounselling (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [counselling_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [counsellor_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [counsellor_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [in_time] nvarchar(50) DEFAULT NULL,")
        ' The package here is package_decided, not package_name as in t_ot and t_patient, though
        ' all three are 100 characters.
        sbQuery.AppendLine("  [package_decided] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [package_price] int DEFAULT NULL,")
        ' date_finalized is datetime and nullable, so rows with no final date match no date range.
        sbQuery.AppendLine("  [date_finalized] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(150) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    ''' <summary>
    ''' mrd_no is nvarchar(100) here but nvarchar(50) in t_ot, t_otcounselling and t_pcbtest. An
    ''' mrd_no of 51 to 100 characters fits in t_patient but not in those three tables.
    ''' </summary>
    Public Shared Function t_patient() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_patient (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [patient_type] nvarchar(50) DEFAULT NULL,")
        ' The running number is serial_no here but serial in most other tables. Queries must use
        ' this name for t_patient.
        sbQuery.AppendLine("  [serial_no] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sex] nvarchar(50) DEFAULT NULL,")
        ' enquiry_date is datetime but enq_time is nvarchar, while entry_time is datetime. Only
        ' the datetime columns compare as dates.
        sbQuery.AppendLine("  [enquiry_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [enq_time] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [marital_status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [gurdian_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [address] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [area_locality] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [contact_no] nvarchar(100) DEFAULT NULL,")
        ' age is stored as a whole number. The table has no birth date, so the value does not
        ' change as time passes unless it is rewritten.
        sbQuery.AppendLine("  [age] int DEFAULT NULL,")
        sbQuery.AppendLine("  [occupation] nvarchar(100) DEFAULT NULL,")
        ' insurance is a text flag of at most 10 characters. The policy itself is kept in
        ' t_patient_insurance, which shares only mrd_no with this table.
        sbQuery.AppendLine("  [insurance] nvarchar(10) DEFAULT NULL,")
        sbQuery.AppendLine("  [insurance_details] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [refered_by] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [refered_for] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [rbsy_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [services] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [doctor_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [entry_time] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [package_name] nvarchar(100) DEFAULT NULL,")
        ' package_price is nvarchar(50) here but int in t_ot and t_otcounselling. Moving a value
        ' between these tables needs a conversion in one direction or the other.
        sbQuery.AppendLine("  [package_price] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [invoice_no] nvarchar(100) DEFAULT NULL,")
        ' advance_payment is an int, while package_price on this row is text, so comparing the two
        ' needs a conversion.
        sbQuery.AppendLine("  [advance_payment] int DEFAULT NULL,")
        sbQuery.AppendLine("  [payment_mode] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [current_status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [receptionist] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sales_executive] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_patient_followup() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_patient_followup (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [followup_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [followup_by] nvarchar(100) DEFAULT NULL,")
        ' call_details and remarks each allow 350 characters, among the widest columns in this
        ' file.
        sbQuery.AppendLine("  [call_details] nvarchar(350) DEFAULT NULL,")
        ' next_followup_date is datetime, so due follow-ups can be found by date. Rows where it is
        ' NULL match no date filter.
        sbQuery.AppendLine("  [next_followup_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(350) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_patient_insurance() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_patient_insurance (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [patient_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [insurance_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [insurance_company] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [policy_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [policy_no] nvarchar(100) DEFAULT NULL,")
        ' insurance_validity is text, while [date] is datetime, so only [date] compares as a date.
        sbQuery.AppendLine("  [insurance_validity] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [policy_amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [policy_holder_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [relation] nvarchar(100) DEFAULT NULL,")
        ' policy_amount, sum_insured and claim_amount are separate ints. Nothing stops a
        ' claim_amount of 60000 from being stored against a sum_insured of 50000.
        sbQuery.AppendLine("  [sum_insured] int DEFAULT NULL,")
        sbQuery.AppendLine("  [company_pay] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [company_pay_details] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [claim_amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [claim_submitted] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [pc_ref_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [user_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [remarks] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_pcbtest() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_pcbtest (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' Unlike most patient tables, t_pcbtest has no patient_name, so showing a name needs a
        ' lookup by mrd_no in another table.
        sbQuery.AppendLine("  [pcb_by] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [pcb_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [mrd_no] nvarchar(50) DEFAULT NULL,")
        ' dilate is a single column here, while t_optometrist has dilateR and dilateL, and
        ' t_optom_1 has dilate_r and dilate_l.
        sbQuery.AppendLine("  [in_time] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [tnr] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [tnl] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [syrr] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [syrl] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [us] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [dilate] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [bp] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_purchase_miscellaneous_items() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_purchase_miscellaneous_items (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [indent_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [item_category] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_code] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [uom] nvarchar(100) DEFAULT NULL,")
        ' uom_qty is the count per unit of measure. It is not multiplied into quantity or amount
        ' by the schema.
        sbQuery.AppendLine("  [uom_qty] int DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_rate] int DEFAULT NULL,")
        sbQuery.AppendLine("  [mrp] int DEFAULT NULL,")
        sbQuery.AppendLine("  [quantity] int DEFAULT NULL,")
        ' amount is stored, not computed. With purchase_rate 40 and quantity 5, the row holds 200
        ' only if that value is written.
        sbQuery.AppendLine("  [amount] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_purchase_register() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_purchase_register (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [purchase_date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [supplier_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        sbQuery.AppendLine("  [indent_no] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [item_type] nvarchar(100) DEFAULT NULL,")
        ' item_purchased is an int count, not a list, so the items themselves live in the per-type
        ' entry tables.
        sbQuery.AppendLine("  [item_purchased] int DEFAULT NULL,")
        sbQuery.AppendLine("  [purchase_value] int DEFAULT NULL,")
        sbQuery.AppendLine("  [amount_paid] int DEFAULT NULL,")
        sbQuery.AppendLine("  [discount] int DEFAULT NULL,")
        ' due is stored, not derived. With purchase_value 5000, discount 200 and amount_paid 3000,
        ' due reads 1800 only if the writer stores it.
        sbQuery.AppendLine("  [due] int DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_report_header() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_report_header (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [hospital_name] nvarchar(130) DEFAULT NULL,")
        sbQuery.AppendLine("  [header_line_1] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [header_line_2] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [header_line_3] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [header_line_4] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [header_line_5] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_role_permission() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_role_permission (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [role_name] nvarchar(100) DEFAULT NULL,")
        ' module and submodule are free text, and nothing prevents two rows for the same role,
        ' module and submodule. Which row counts is decided by whoever reads them.
        sbQuery.AppendLine("  [module] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [submodule] nvarchar(100) DEFAULT NULL,")
        ' The permission flags are nvarchar(50), not bit, so checks on them compare text values
        ' and must use exactly the stored spelling.
        sbQuery.AppendLine("  [can_add] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [can_edit] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [can_delete] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [see_report] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [see_online_reports] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_timesheet() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_timesheet (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' [date] is bracketed here, as in t_to_do_list and t_patient_insurance. Queries on these
        ' tables are written with the same brackets around it.
        sbQuery.AppendLine("  [date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_group] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [serial] int DEFAULT NULL,")
        ' task_id is an int with no constraint tying it to any key, so it may name a task that no
        ' longer exists.
        sbQuery.AppendLine("  [task_id] int DEFAULT NULL,")
        sbQuery.AppendLine("  [task_details] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [time_period] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [work_place] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [activity_summary] nvarchar(250) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_to_do_list() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_to_do_list (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [date] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_group] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_id] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [emp_name] nvarchar(100) DEFAULT NULL,")
        ' priority is text, so ordering by it follows characters rather than any rank.
        sbQuery.AppendLine("  [priority] nvarchar(100) DEFAULT NULL,")
        ' task allows 350 characters, the same as call_details in t_patient_followup.
        sbQuery.AppendLine("  [task] nvarchar(350) DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(50) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_users() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_users (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        sbQuery.AppendLine("  [users_group] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [user_id] nvarchar(100) DEFAULT NULL,")
        ' user_name, full_name, email, mobile and password are all NOT NULL with no default, so
        ' every insert must supply all five; an empty string passes, but NULL does not. password
        ' holds at most 64 characters. user_id is nullable and not unique, so two rows may share
        ' one.
        sbQuery.AppendLine("  [user_name] nvarchar(100) NOT NULL,")
        sbQuery.AppendLine("  [designation] nvarchar(64) DEFAULT NULL,")
        sbQuery.AppendLine("  [full_name] nvarchar(255) NOT NULL,")
        sbQuery.AppendLine("  [email] nvarchar(255) NOT NULL,")
        sbQuery.AppendLine("  [mobile] nvarchar(255) NOT NULL,")
        sbQuery.AppendLine("  [password] nvarchar(64) NOT NULL,")
        sbQuery.AppendLine("  [active] nvarchar(50) DEFAULT NULL,")
        ' token is text of up to 100 characters, and last_login is datetime, so the last login can
        ' be compared as a date.
        sbQuery.AppendLine("  [token] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [last_login] datetime DEFAULT NULL,")
        sbQuery.AppendLine("  [message] nvarchar(200) DEFAULT NULL,")
        ' close_app is text of at most 10 characters, not a bit, and show_url allows 200
        ' characters.
        sbQuery.AppendLine("  [close_app] nvarchar(10) DEFAULT NULL,")
        sbQuery.AppendLine("  [show_url] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_version_release() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_version_release (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' version is text, so '1.10' sorts before '1.9'. Numeric version order needs the parts
        ' split and converted.
        sbQuery.AppendLine("  [version] nvarchar(100) DEFAULT NULL,")
        ' release_date is text; in t_version_tracking, revision_date is also text. Both order by
        ' characters rather than by date.
        sbQuery.AppendLine("  [release_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [form_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [idea_of] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [complexity_level] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [record_category] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [menu] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [menu_place] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [description] nvarchar(250) DEFAULT NULL,")
        ' screen_pv and screen_cv are 100-character text fields, not binary columns, so they hold
        ' text only.
        sbQuery.AppendLine("  [screen_pv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [screen_cv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function t_version_tracking() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE t_version_tracking (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' current_version and next_version are text, so the same character ordering as
        ' t_version_release.version applies.
        sbQuery.AppendLine("  [current_version] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [next_version] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [form_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [revision_date] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [revision_by] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [change_type] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [impact] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [status] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [change_description] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [image_cv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [image_nv] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function w_web_contents() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE w_web_contents (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' category_id is an int, unlike the text cat_id of the blog tables. No constraint ties it
        ' to w_webcontent_category.id.
        sbQuery.AppendLine("  [category_id] int DEFAULT NULL,")
        sbQuery.AppendLine("  [category_name] nvarchar(100) DEFAULT NULL,")
        ' title allows 200 characters here but 150 in b_blog_content.
        sbQuery.AppendLine("  [title] nvarchar(200) DEFAULT NULL,")
        sbQuery.AppendLine("  [content] nvarchar(400) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

    Public Shared Function w_webcontent_category() As String
        Dim sbQuery As New System.Text.StringBuilder
        sbQuery.AppendLine("CREATE TABLE w_webcontent_category (")
        sbQuery.AppendLine("  [id] int NOT NULL IDENTITY (1,1) PRIMARY KEY,")
        ' category_name is 100 characters, the same as w_web_contents.category_name, which copies
        ' it as text. Renaming a category here does not change rows already stored there.
        sbQuery.AppendLine("  [category_name] nvarchar(100) DEFAULT NULL,")
        sbQuery.AppendLine("  [sync] int DEFAULT NULL")
        sbQuery.AppendLine(")")
        Return sbQuery.ToString
    End Function

End Class
