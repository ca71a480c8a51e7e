Imports System.Data.SqlServerCe

Public Class frmAddEmployee
    ''' <summary>
    ''' One connection per form instance, shared by every handler and handed to the MCP_CE helpers
    ''' in Refresh_LV. Each command opens it only when it is closed and closes it after running.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmAddEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading puts the form in Add mode with a proposed record ID and fills the list. No Try
        ' surrounds this call, so a failure here leaves the Load handler unhandled.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Nothing is written unless the group, employee ID and name are filled in;
            ' Validate_Entry marks the first empty one on err1.
            If Validate_Entry() Then
                Dim sqlcmd As New SqlCeCommand
                ' slno is not in the column list, so the record ID shown in txtRecordID is only a
                ' proposal and is not stored with the new row.
                sqlcmd.CommandText = "Insert into t_employee_list" _
                                & "(emp_id, emp_group, emp_name, designation, address, city, email, contact_no, joining_date, date_of_birth, anniversary_date, remarks) " _
                                & "Values (@emp_id, @emp_group, @emp_name, @designation, @address, @city, @email, @contact_no, @joining_date, @date_of_birth, @anniversary_date, @remarks)"
                sqlcmd.Connection = Connnayan_hospital
                With sqlcmd.Parameters
                    .AddWithValue("@emp_id", txtEmpId.Text)
                    .AddWithValue("@emp_group", cmbEmpGroup.Text)
                    .AddWithValue("@emp_name", txtEmpName.Text)
                    .AddWithValue("@designation", txtDesignation.Text)
                    .AddWithValue("@address", txtAddress.Text)
                    .AddWithValue("@city", txtCity.Text)
                    .AddWithValue("@email", txtEmail.Text)
                    .AddWithValue("@contact_no", txtContactNo.Text)
                    ' The three dates come from the pickers as DateTime values, so every saved row
                    ' gets all three dates, even for a picker the user never touched.
                    .AddWithValue("@joining_date", dtpJoiningDate.Value)
                    .AddWithValue("@date_of_birth", dtpDateOfBirth.Value)
                    .AddWithValue("@anniversary_date", dtpAnniversaryDate.Value)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With
                ' Open is only called on a closed connection because calling Open on an open one
                ' throws. The connection can be left open when an earlier ExecuteNonQuery threw
                ' before reaching Close.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                sqlcmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")

                ' Refresh_LV runs after ClearAll, so the Add mode, next record ID and list that
                ' Refresh_LV sets are what the form shows next.
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' Shows the message followed by the full exception text, including the stack trace,
            ' for any failure in validation, parameter building or the database call.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit only acts after a list row has been picked, because the selection handler sets
            ' this mode text and Refresh_LV sets it back to "Add".
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim sqlcmd As New SqlCeCommand
                    ' Every column, the employee ID included, is overwritten. The row is chosen by
                    ' slno, which is the record ID loaded from column 0 of the picked list row.
                    sqlcmd.CommandText = "UPDATE t_employee_list  SET  emp_id= @emp_id, emp_group= @emp_group, emp_name= @emp_name, designation= @designation, address= @address, city= @city, email= @email, contact_no= @contact_no, joining_date= @joining_date, date_of_birth= @date_of_birth, anniversary_date= @anniversary_date, remarks= @remarks where  slno = @slno"
                    sqlcmd.Connection = Connnayan_hospital
                    With sqlcmd.Parameters
                        .AddWithValue("@emp_id", txtEmpId.Text)
                        .AddWithValue("@emp_group", cmbEmpGroup.Text)
                        .AddWithValue("@emp_name", txtEmpName.Text)
                        .AddWithValue("@designation", txtDesignation.Text)
                        .AddWithValue("@address", txtAddress.Text)
                        .AddWithValue("@city", txtCity.Text)
                        .AddWithValue("@email", txtEmail.Text)
                        .AddWithValue("@contact_no", txtContactNo.Text)
                        .AddWithValue("@joining_date", dtpJoiningDate.Value)
                        .AddWithValue("@date_of_birth", dtpDateOfBirth.Value)
                        .AddWithValue("@anniversary_date", dtpAnniversaryDate.Value)
                        .AddWithValue("@remarks", txtRemarks.Text)
                        ' Val reads the leading number of the text, so "007" gives 7, while an
                        ' empty box gives 0 and the update then targets slno 0.
                        .AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    ' The count of changed rows is not checked, so the success message appears
                    ' even when no row matched.
                    sqlcmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")

                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Deletes the picked row at once, with no prompt. Unlike Add and Edit there is no Try
        ' here, so a database error is not caught in this handler.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from t_employee_list where slno = @slno", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Format with "000" pads the returned number to at least three digits: 7 becomes "007" and
        ' 1234 stays "1234". cmbEmpGroup_SelectedIndexChanged appends this text to the proposed
        ' employee ID.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("slno", "t_employee_list", Connnayan_hospital, Nothing), "000")
        ' The column indexes below assume the query returns thirteen columns, matching SubItems 0
        ' to 12 read when a row is picked; an index that does not exist throws.
        MCP_CE.Fill_ListView(STRSQL.t_employee_list(Nothing), "Record ID", lv_t_employee_list, Connnayan_hospital)

        With lv_t_employee_list
            .Columns(0).Width = 60
            .Columns(1).Width = 70
            .Columns(2).Width = 90
            .Columns(3).Width = 150
            .Columns(4).Width = 100
            .Columns(5).Width = 120
            .Columns(6).Width = 80
            .Columns(7).Width = 120
            .Columns(8).Width = 90
            .Columns(9).Width = 90
            .Columns(10).Width = 90
            .Columns(11).Width = 90
            .Columns(12).Width = 100
        End With
    End Sub

    ''' <summary>
    ''' Proposes an employee ID for the chosen group while adding: the group's first three letters
    ''' and the next record ID, e.g. "NUR010". The other screens' employee combos are keyed on it.
    ''' </summary>
    Private Sub cmbEmpGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpGroup.SelectedIndexChanged
        ' This runs only in Add mode, so loading a row keeps its stored employee ID. Left returns
        ' the whole text when it is shorter than three characters, so group "IT" with record ID
        ' "007" gives "IT007".
        If lbl_Mode.Text = "Add" AndAlso cmbEmpGroup.Text.Length > 0 Then
            txtEmpId.Text = UCase(Microsoft.VisualBasic.Left(cmbEmpGroup.Text, 3)) & txtRecordID.Text
        End If
    End Sub

    Private Sub lv_t_employee_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_employee_list.SelectedIndexChanged
        ' A ListView also raises this event when its selection is cleared, for example while
        ' switching rows, so with no row selected there is nothing to load.
        If lv_t_employee_list.SelectedItems.Count <> 0 Then
            With lv_t_employee_list.SelectedItems(0)
                ' The mode is set before cmbEmpGroup.Text. If that assignment raises
                ' cmbEmpGroup_SelectedIndexChanged, the Add-mode test there leaves the loaded
                ' employee ID alone.
                lbl_Mode.Text = "Edit / Delete"
                ' Subitem 0 becomes the record ID that Edit and Delete turn into slno; the other
                ' indexes follow the list's column order set up in Refresh_LV.
                txtRecordID.Text = .SubItems(0).Text
                txtEmpId.Text = .SubItems(1).Text
                cmbEmpGroup.Text = .SubItems(2).Text
                txtEmpName.Text = .SubItems(3).Text
                txtDesignation.Text = .SubItems(4).Text
                txtAddress.Text = .SubItems(5).Text
                txtCity.Text = .SubItems(6).Text
                txtEmail.Text = .SubItems(7).Text
                txtContactNo.Text = .SubItems(8).Text
                Val_Date(dtpJoiningDate, .SubItems(9).Text)
                Val_Date(dtpDateOfBirth, .SubItems(10).Text)
                Val_Date(dtpAnniversaryDate, .SubItems(11).Text)
                txtRemarks.Text = .SubItems(12).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Close()
    End Sub

    Function Check_cmbEmpGroup() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = cmbEmpGroup.Text.Length()
        If ITM_Length > 0 Then
            ' Text of only spaces has a length above zero and passes. Passing String.Empty to err1
            ' clears any earlier error mark on the combo.
            err1.SetError(cmbEmpGroup, String.Empty)
            Return True
        Else
            err1.SetError(cmbEmpGroup, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtEmpId() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = txtEmpId.Text.Length()
        If ITM_Length > 0 Then
            err1.SetError(txtEmpId, String.Empty)
            Return True
        Else
            err1.SetError(txtEmpId, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtEmpName() As Boolean
        Dim ITM_Length As Integer
        ITM_Length = txtEmpName.Text.Length()
        If ITM_Length > 0 Then
            err1.SetError(txtEmpName, String.Empty)
            Return True
        Else
            err1.SetError(txtEmpName, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks run in the order group, ID, name and stop at the first failure, so fields after it
    ''' keep whatever error mark they had before.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_cmbEmpGroup() = False Then Return False
        If Check_txtEmpId() = False Then Return False
        If Check_txtEmpName() = False Then Return False
        Return True
    End Function
End Class
