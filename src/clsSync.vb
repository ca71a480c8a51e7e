Imports System.Data.SqlServerCe
Imports MySql
Imports MySql.Data
Imports MySql.Data.Common
Imports MySql.Data.MySqlClient

Public Class clsSync

    ''' <summary>
    ''' Pushes unsynced rows of each listed table from the local SQL CE database to the MySQL
    ''' server, one table at a time in the listed order. It returns True only when every table
    ''' completes. On the first exception it shows the message, skips the remaining tables, and
    ''' returns the default value False. Rows sent before the failure keep their local mark, so the
    ''' next run carries on with what is left.
    ''' </summary>
    Public Shared Function Sync_DB(ByVal connLocal As SqlCeConnection) As Boolean
        Dim ConnServer As MySqlConnection = Nothing
        Try
            ConnServer = New MySqlConnection(MCP.cnServer())
            ' Each call names the table's key column, which is "slno" for some tables and "id" for
            ' the rest. It must be an integer column, because SyncToServer converts it with CInt.
            SyncToServer("b_blog_category", "id", connLocal, ConnServer)
            SyncToServer("b_blog_content", "id", connLocal, ConnServer)
            SyncToServer("m_ac_head", "id", connLocal, ConnServer)
            SyncToServer("m_ac_sub_head", "id", connLocal, ConnServer)
            SyncToServer("m_area", "slno", connLocal, ConnServer)
            SyncToServer("m_druglists", "id", connLocal, ConnServer)
            SyncToServer("m_email_group", "id", connLocal, ConnServer)
            SyncToServer("m_expenses", "id", connLocal, ConnServer)
            SyncToServer("m_frame_filter", "slno", connLocal, ConnServer)
            SyncToServer("m_frame_names", "id", connLocal, ConnServer)
            SyncToServer("m_ins_company", "id", connLocal, ConnServer)
            SyncToServer("m_ins_policy_type", "id", connLocal, ConnServer)
            SyncToServer("m_ins_type", "id", connLocal, ConnServer)
            SyncToServer("m_lens", "id", connLocal, ConnServer)
            SyncToServer("m_lens_diopter", "id", connLocal, ConnServer)
            SyncToServer("m_manufacturer_company", "slno", connLocal, ConnServer)
            SyncToServer("m_medicine_unit", "id", connLocal, ConnServer)
            SyncToServer("m_miscellaneous_group", "id", connLocal, ConnServer)
            SyncToServer("m_miscellaneous_items", "slno", connLocal, ConnServer)
            SyncToServer("m_ot_status", "id", connLocal, ConnServer)
            SyncToServer("m_package_list", "slno", connLocal, ConnServer)
            SyncToServer("m_package_price", "id", connLocal, ConnServer)
            SyncToServer("m_patient_type", "id", connLocal, ConnServer)
            SyncToServer("m_services", "id", connLocal, ConnServer)
            SyncToServer("m_user_role", "id", connLocal, ConnServer)
            SyncToServer("t_attendance", "id", connLocal, ConnServer)
            SyncToServer("t_billing", "id", connLocal, ConnServer)
            SyncToServer("t_billing_items", "id", connLocal, ConnServer)
            SyncToServer("t_dchamber", "id", connLocal, ConnServer)
            SyncToServer("t_drugs", "id", connLocal, ConnServer)
            SyncToServer("t_drugs_price", "id", connLocal, ConnServer)
            SyncToServer("t_drugs_with_packages", "id", connLocal, ConnServer)
            SyncToServer("t_drugstock_entry", "id", connLocal, ConnServer)
            SyncToServer("t_email_list", "id", connLocal, ConnServer)
            SyncToServer("t_employee_list", "slno", connLocal, ConnServer)
            SyncToServer("t_feedback", "id", connLocal, ConnServer)
            SyncToServer("t_frame_price", "id", connLocal, ConnServer)
            SyncToServer("t_framestock_entry", "id", connLocal, ConnServer)
            SyncToServer("t_framestocks", "id", connLocal, ConnServer)
            SyncToServer("t_fy_expenses", "id", connLocal, ConnServer)
            SyncToServer("t_lens_dioptor_stock", "id", connLocal, ConnServer)
            SyncToServer("t_lens_price", "id", connLocal, ConnServer)
            SyncToServer("t_lensstock_entry", "id", connLocal, ConnServer)
            SyncToServer("t_meeting_details", "id", connLocal, ConnServer)
            SyncToServer("t_miscellaneous_price", "id", connLocal, ConnServer)
            SyncToServer("t_miscellaneous_stock", "id", connLocal, ConnServer)
            SyncToServer("t_new_medicine", "slno", connLocal, ConnServer)
            SyncToServer("t_optical", "id", connLocal, ConnServer)
            SyncToServer("t_optometrist", "id", connLocal, ConnServer)
            SyncToServer("t_ot", "id", connLocal, ConnServer)
            SyncToServer("t_otcounselling", "id", connLocal, ConnServer)
            SyncToServer("t_patient", "id", connLocal, ConnServer)
            SyncToServer("t_patient_followup", "id", connLocal, ConnServer)
            SyncToServer("t_patient_insurance", "id", connLocal, ConnServer)
            SyncToServer("t_pcbtest", "id", connLocal, ConnServer)
            SyncToServer("t_purchase_miscellaneous_items", "id", connLocal, ConnServer)
            SyncToServer("t_purchase_register", "id", connLocal, ConnServer)
            SyncToServer("t_role_permission", "id", connLocal, ConnServer)
            SyncToServer("t_timesheet", "id", connLocal, ConnServer)
            SyncToServer("t_to_do_list", "id", connLocal, ConnServer)
            SyncToServer("t_users", "id", connLocal, ConnServer)
            SyncToServer("w_web_contents", "id", connLocal, ConnServer)
            SyncToServer("w_webcontent_category", "id", connLocal, ConnServer)
            ConnServer.Close()
            Return True
        Catch EX As Exception
            MsgBox(EX.Message)
        Finally
            ' Close also runs in Finally, so the server connection is released on the exception
            ' path. On the success path it has already been closed above, and closing a closed
            ' connection again does nothing.
            If ConnServer IsNot Nothing Then ConnServer.Close()
        End Try
    End Function

    ''' <summary>
    ''' A local row counts as pending while its sync column is NULL. Each pending row is inserted on
    ''' the server first and only then marked sync = 1 locally. If the insert fails, the row stays
    ''' pending for the next run; if the local update fails after a successful insert, the row is
    ''' sent again.
    ''' </summary>
    Public Shared Sub SyncToServer(ByVal Table_Name As String, ByVal Identity_Field As String, _
                                   ByVal connLocal As SqlCeConnection, ByVal connServer As MySqlConnection)
        Dim dt_Local As New DataTable
        Dim sqlstring As String = "Select * from " & Table_Name & " where sync IS NULL"
        dt_Local = MCP_CE.GetDataTable(sqlstring, connLocal)
        ' Naming the DataTable after the source table lets each row expose that name through
        ' row.Table.TableName when it is handed to the insert helper.
        dt_Local.TableName = Table_Name
        Dim cmd_local As SqlCeCommand
        Dim Record_Id As Integer
        Dim ID_Server As Integer
        For Each row As DataRow In dt_Local.Rows
            Record_Id = CInt(row(Identity_Field))
            ID_Server = CInt(taldarenGenSQL.InsertDataRow(row, connServer))
            ' The key is written as a quoted literal. For example, table t_patient with id 42
            ' gives "Update t_patient SET  sync = 1 where  id = '42'", which the database compares
            ' against the key column.
            cmd_local = New SqlCeCommand("Update " & Table_Name & " SET  sync = 1 where  " & Identity_Field & " = '" & Record_Id & "'", connLocal)
            ' The open-state check runs before every update, so the loop works whether the caller
            ' hands over an open or a closed local connection.
            If connLocal.State = ConnectionState.Closed Then connLocal.Open()
            cmd_local.ExecuteNonQuery()
        Next
    End Sub

End Class
