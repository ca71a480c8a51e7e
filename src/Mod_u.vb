Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Module Mod_u

    ''' <summary>
    ''' MySQL connection to the licence server, built from the LicenceServer setting. It is shared
    ''' by dt_licence, Insert_into_License_key and dt_update, and MCP_MySQL.GetDataTable closes it
    ''' after every query.
    ''' </summary>
    Public conn_ls As New MySqlConnection(My.Settings.LicenceServer)
    ''' <summary>
    ''' Computed once, when the module is first used. It is Nothing if no processor is reported,
    ''' which is why the queries below turn it into an empty string before escaping it.
    ''' </summary>
    Public PC_Ref_No As String = P.Get_ID()

    ''' <summary>
    ''' Returns at most one row: this machine's licence row with the highest id. Server errors are
    ''' swallowed by GetDataTable and come back as an empty table. If an exception reaches the Catch
    ''' here, the function shows a message and returns Nothing.
    ''' </summary>
    Public Function dt_licence() As DataTable
        Try
            Dim dt As New DataTable
            dt = MCP_MySQL.GetDataTable("SELECT * FROM `t_license_key` where `pc_ref_no`= '" & MySqlHelper.EscapeString(If(PC_Ref_No, "")) & "' order by `id` desc limit 1", conn_ls)
            Return dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Copies the newest licence row from the server into the local t_license_key table when the
    ''' local table (dt_local) is empty or holds a different key. It then announces the key and
    ''' restarts the application. The server must return a row: otherwise dt.Rows(0) throws, and the
    ''' exception is only shown as a message.
    ''' </summary>
    Public Sub Insert_into_License_key(ByVal dt_local As DataTable)
        Try
            Dim dt As New DataTable
            dt = MCP_MySQL.GetDataTable("SELECT * FROM `t_license_key` where `pc_ref_no`= '" & MySqlHelper.EscapeString(If(PC_Ref_No, "")) & "' order by `id` desc limit 1", conn_ls)
            ' OrElse short-circuits, so dt_local.Rows(0) is never read when the local table is
            ' empty.
            If dt_local.Rows.Count = 0 OrElse dt.Rows(0).Item("licence_key").ToString <> dt_local.Rows(0).Item("licence_key").ToString Then


                ' Val gives 0 for a blank or non-numeric value, which makes the expiry date equal
                ' to the activation date.
                Dim Key_Validity As Integer = Val(dt.Rows(0).Item("key_validity"))

                Dim cmd As New SqlCeCommand()
                cmd.CommandText = "Insert into t_license_key (company_name, pc_ref_no, licence_key, activation_date, expiry_date, key_validity, grace_days, company_id) Values (@company_name, @pc_ref_no, @licence_key, @activation_date, @expiry_date, @key_validity, @grace_days, @company_id)"
                cmd.Connection = cn

                With cmd.Parameters
                    .AddWithValue("@company_name", dt.Rows(0).Item("company_name"))
                    .AddWithValue("@pc_ref_no", dt.Rows(0).Item("pc_ref_no"))
                    .AddWithValue("@licence_key", dt.Rows(0).Item("licence_key"))
                    .AddWithValue("@activation_date", dt.Rows(0).Item("activation_date"))
                    ' The expiry date is the activation date moved forward by Key_Validity days.
                    ' For example, a validity of 30 stores the date 30 days after activation, as a
                    ' long-date string in the current culture.
                    .AddWithValue("@expiry_date", Convert.ToDateTime(dt.Rows(0).Item("activation_date")).AddDays(Key_Validity).ToString("D"))
                    .AddWithValue("@key_validity", Key_Validity)
                    .AddWithValue("@grace_days", Val(dt.Rows(0).Item("grace_days")))
                    .AddWithValue("@company_id", System.DBNull.Value)
                End With
                ' The shared connection is opened only if it is closed, and it is closed straight
                ' after the insert.
                If cn.State = ConnectionState.Closed Then
                    cn.Open()
                End If
                cmd.ExecuteNonQuery()
                cn.Close()
                Dim msg As New System.Text.StringBuilder
                msg.AppendLine("New License Key ( " & dt.Rows(0).Item("licence_key") & " ) has obtained & Activated.")
                msg.AppendLine("License Key :-" & dt.Rows(0).Item("licence_key"))
                msg.AppendLine("Key Validity :- " & Key_Validity & " Days")
                msg.AppendLine("Valid From :- " & dt.Rows(0).Item("activation_date"))
                msg.AppendLine("Valid To :- " & Convert.ToDateTime(dt.Rows(0).Item("activation_date")).AddDays(Key_Validity).ToString("D"))
                MsgBox(msg.ToString, MsgBoxStyle.Information)
                ' The restart happens only after a successful insert. When the keys already match,
                ' nothing is written and the application keeps running.
                Application.Restart()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as dt_licence: the newest row of t_update_link, with an empty table when the
    ''' query fails.
    ''' </summary>
    Public Function dt_update() As DataTable
        Try
            Dim dt As New DataTable
            dt = MCP_MySQL.GetDataTable("SELECT * FROM `t_update_link` order by `id` desc limit 1", conn_ls)
            Return dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

End Module
Public Class P
    ''' <summary>
    ''' Returns True only when the value exactly matches one of the five listed identifiers.
    ''' </summary>
    Public Shared Function IsValid(ByVal PC_Ref_No As String) As Boolean
        Select Case PC_Ref_No
            Case "BFEBFBFF000306A9"
                Return True
            Case "BFEBFBFF00020652"
                Return True
            Case "A7C9BBFF000006D0"
                Return True
            Case "BFEBFBFF000306D4"
                Return True
            Case "BFEBFBFF000306C3"
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Asks WMI for Win32_processor objects. The loop keeps overwriting the result, so with several
    ''' processors the last one reported wins, and with none the function returns Nothing.
    ''' </summary>
    Public Shared Function Get_ID() As String
        Dim myprocessorId As Management.ManagementObject
        Dim gotPID As Boolean = False
        Dim myQuery As Management.SelectQuery = New System.Management.SelectQuery("Win32_processor")
        Dim mySearcher As Management.ManagementObjectSearcher = New Management.ManagementObjectSearcher(myQuery)
        Dim strProcessorId As String

        For Each myprocessorId In mySearcher.Get()
            strProcessorId = (myprocessorId("processorId").ToString())
        Next
        Return strProcessorId
    End Function
End Class

Module PC

    ''' <summary>
    ''' Initialised from P.Get_ID when the module is first touched, independently of
    ''' Mod_u.PC_Ref_No.
    ''' </summary>
    Public PC_Ref_ID As String = P.Get_ID()
    ''' <summary>
    ''' Read once at module initialisation. It requires dt_licence to return a table with at least
    ''' one row.
    ''' </summary>
    Public Hospital_Name As String = dt_licence.Rows(0).Item("company_name")
    ''' <summary>
    ''' Picks the dashboard address by exact match on the licensed hospital name. Any other name
    ''' falls through to the default address.
    ''' </summary>
    Public Function Dashboard_URL() As String
        Select Case Hospital_Name
            Case "IxneLia"
                Return "http://clinic-one.example"
            Case "Fenvanix EYE Hospital"
                Return "http://clinic-two.example"
            Case Else
                Return "http://dashboard.example"
        End Select
    End Function

End Module
