' Records daily employee attendance in a local SQL Server Compact database. It keeps one shared
' connection for the whole form. Employees are chosen by first picking a group, which fills the
' employee combo. Add, edit and delete each write to t_attendance and then call Refresh_LV, which
' re-lists the records for the date in dpAe and sets up the next record number. Picking a row in
' the list switches the form to edit mode, and the Edit and Delete buttons act only in that mode.
Imports System.Data.SqlServerCe

Public Class frmEmployeeAttendence
    ''' <summary>
    ''' This one connection is shared by every query on the form. The write handlers open it only
    ''' when it is closed, then close it again.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
    Private Sub frmEmployeeAttendence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Emp_Group()
        Refresh_LV()
    End Sub
    ''' <summary>
    ''' Loads each distinct group name into cmbEmployeeGroup, clearing the old entries first so
    ''' repeated calls do not add duplicates.
    ''' </summary>
    Sub Emp_Group()
        cmbEmployeeGroup.Items.Clear()
        Dim temp As New DataTable
        temp = GetDataTable("Select Distinct emp_group from t_employee_list", Connnayan_hospital)
        Dim i As Integer
        For i = 0 To temp.Rows.Count - 1
            cmbEmployeeGroup.Items.Add(temp.Rows(i).Item(0))
        Next
    End Sub
    Private Sub cmbEmployeeGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmployeeGroup.SelectedIndexChanged
        ' Any single quote in the group text is doubled before it is put into the WHERE literal,
        ' so a name such as O'Neil still matches.
        Fill_Combo(comEname, "emp_id", "emp_name", "t_employee_list", " where emp_group = '" & Replace(cmbEmployeeGroup.Text, "'", "''") & "'", Connnayan_hospital)
    End Sub
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Validate_Entry always returns True, so this check lets every add go through.
            If Validate_Entry() Then
                Dim Cmmnd As SqlCeCommand

                Cmmnd = New SqlCeCommand
                Cmmnd.CommandText = "Insert into t_attendance(serial, emp_group, emp_id, emp_name, attendance_date, attendance_time, status, remarks) Values (@serial, @emp_group, @emp_id, @emp_name, @date, @time, @status, @remarks)"
                Cmmnd.Connection = Connnayan_hospital

                With Cmmnd.Parameters
                    ' The serial number depends on the attendance rows for the day chosen in dpAe.
                    ' The date is written as "dd MMM yyyy" with invariant culture so that it
                    ' compares as text with SQL style 106, whose output has the same day, short
                    ' month and year layout.
                    .AddWithValue("@serial", GetCountPlus1("t_attendance", " where CONVERT(nvarchar(15), attendance_date, 106) = '" & dpAe.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital))
                    .AddWithValue("@emp_group", cmbEmployeeGroup.Text)
                    ' The cast requires comEname to hold KeyValuePair(Of String, String) items, so
                    ' the key and value give the employee id and name.
                    .AddWithValue("@emp_id", DirectCast(comEname.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@emp_name", DirectCast(comEname.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@date", dpAe.Value)
                    .AddWithValue("@time", txtTime.Text)
                    .AddWithValue("@status", comStatus.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Cmmnd.ExecuteNonQuery()
                ' The connection is closed here on success and again in Finally. Closing an
                ' already closed ADO.NET connection does nothing, so the second call is harmless.
                Connnayan_hospital.Close()
                ClearAll(Me)

                Refresh_LV()
                MsgBox("Record Save")
            End If
        Catch ex As Exception
            ' Any failure, including a failed cast or a database error, ends up here, so the form
            ' stays open.
            MsgBox(ex.Message + ex.ToString)
        Finally
            Connnayan_hospital.Close()
        End Try
    End Sub
    Function Validate_Entry() As Boolean
        Return True
    End Function
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"

        ' The next id is padded to three digits. For example, 7 becomes "007", and the edit and
        ' delete handlers turn it back into 7 with CInt(Val(...)).
        txtRecordNo.Text = Format(GetMaxIDPlus1("id", "t_attendance", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.t_attendance(" where CONVERT(nvarchar(15), attendance_date, 106) = '" & dpAe.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lstv_AttEmp, Connnayan_hospital)

        ' These nine width settings need the listing to return at least nine columns. With fewer,
        ' Columns(n) throws.
        With lstv_AttEmp
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
        End With
    End Sub
    Private Sub lstv_AttEmp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstv_AttEmp.SelectedIndexChanged

        If lstv_AttEmp.SelectedItems.Count <> 0 Then
            ' Sub-items 1 and 3 are not copied back into the form. Only the id, group, name, date,
            ' time, status and remarks are loaded for editing.
            With lstv_AttEmp.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                txtRecordNo.Text = .SubItems(0).Text
                cmbEmployeeGroup.Text = .SubItems(2).Text
                comEname.Text = .SubItems(4).Text
                Val_Date(dpAe, .SubItems(5).Text)
                txtTime.Text = .SubItems(6).Text
                comStatus.Text = .SubItems(7).Text
                txtRemarks.Text = .SubItems(8).Text

            End With

        End If
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' The mode label acts as the form's state. Edit and delete run only after a list row
            ' has been selected.
            If lbl_Mode.Text = "Edit / Delete" Then

                Dim Cmmnd As SqlCeCommand

                Cmmnd = New SqlCeCommand
                Cmmnd.CommandText = "UPDATE t_attendance  SET  emp_group=  @emp_group,emp_id= @emp_id,emp_name=  @emp_name,attendance_date=  @date,attendance_time=  @time,status=  @status,remarks=  @remarks where id = @id"
                Cmmnd.Connection = Connnayan_hospital

                With Cmmnd.Parameters
                    .AddWithValue("@emp_group", cmbEmployeeGroup.Text)
                    .AddWithValue("@emp_id", DirectCast(comEname.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@emp_name", DirectCast(comEname.SelectedItem, KeyValuePair(Of String, String)).Value)
                    .AddWithValue("@date", dpAe.Value)
                    .AddWithValue("@time", txtTime.Text)
                    .AddWithValue("@status", comStatus.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                    ' The id comes from the record-number box, so it names the row that was last
                    ' picked in the list.
                    .AddWithValue("@id", CInt(Val(txtRecordNo.Text)))

                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Cmmnd.ExecuteNonQuery()
                Connnayan_hospital.Close()

                MsgBox("Record updated successfully.")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        Finally
            Connnayan_hospital.Close()
        End Try
    End Sub
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Unlike add and edit, this handler has no Try block, so an error from ExcuteQuery is
            ' not caught here.
            ExcuteQuery("delete from t_attendance where id = " & CInt(Val(txtRecordNo.Text)) & "", Connnayan_hospital)
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel do the same thing: they clear the inputs and, through Refresh_LV, put
        ' the form back into Add mode.
        ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
End Class
