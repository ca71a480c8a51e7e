Imports System.Data.SqlServerCe

Public Class frmExpensesDetails
    ''' <summary>
    ''' Each command opens this connection when it is closed and closes it after running.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmExpensesDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo is filled before the list. Add and Edit read its items back as KeyValuePair(Of
        ' String, String), so it must hold items of that type.
        Fill_Combo(cmbExpenses, "id", "expenses", "m_expenses", "", Connnayan_hospital)
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into t_expenses_details(exp_id, exp_name, exp_date, amount_paid, description) Values (@exp_id, @exp_name, @exp_date, @amount_paid, @description)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    ' exp_id comes from the Key of the picked item and exp_name from the displayed
                    ' text, so both follow the combo's current selection.
                    .AddWithValue("@exp_id", DirectCast(cmbExpenses.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@exp_name", cmbExpenses.Text)
                    ' The picker's full value is stored, which is also the day Refresh_LV lists
                    ' afterwards.
                    .AddWithValue("@exp_date", dtpExpenseDate.Value)
                    ' The amount goes in as text. txtAmountPaid_KeyPress limits what can be typed
                    ' into it.
                    .AddWithValue("@amount_paid", txtAmountPaid.Text)
                    .AddWithValue("@description", txtDescription.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                ' After the save, the list shows the rows for the picker's day, including the new
                ' one.
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit needs a picked row. Changing the date after picking one relists and resets
            ' lbl_Mode to "Add", so Edit writes the date being listed.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE t_expenses_details  SET  exp_id= @exp_id, exp_name= @exp_name, exp_date= @exp_date, amount_paid= @amount_paid, description= @description where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@exp_id", DirectCast(cmbExpenses.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@exp_name", cmbExpenses.Text)
                        .AddWithValue("@exp_date", dtpExpenseDate.Value)
                        .AddWithValue("@amount_paid", txtAmountPaid.Text)
                        .AddWithValue("@description", txtDescription.Text)
                        ' Val turns the padded id back into a number, so "015" gives 15. An empty
                        ' box gives 0.
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Deletion uses the id of the row last picked in "Edit / Delete" mode.
            Dim cmd As New SqlCeCommand("delete from t_expenses_details where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next id is padded to three digits for display, so 4 shows as 004.
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_expenses_details", Connnayan_hospital, Nothing), "000")
        ' CONVERT style 106 turns exp_date into text of day, abbreviated month and four-digit
        ' year, and the picker is formatted the same way. Rows therefore match by calendar day
        ' whatever time of day was stored. The invariant culture keeps the user's locale from
        ' changing the month abbreviation.
        Fill_ListView(STRSQL.t_expenses_details(" where CONVERT(nvarchar(15), a.exp_date, 106) = '" & dtpExpenseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lv_t_expenses_details, Connnayan_hospital)
        With lv_t_expenses_details
            ' Six columns are expected. The selection handler reads indexes 0, 2, 4 and 5, so the
            ' query's column order must keep those positions.
            .Columns(0).Width = 60
            .Columns(1).Width = 50
            .Columns(2).Width = 150
            .Columns(3).Width = 90
            .Columns(4).Width = 80
            .Columns(5).Width = 180
        End With
    End Sub

    Private Sub lv_t_expenses_details_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_expenses_details.SelectedIndexChanged
        If lv_t_expenses_details.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_t_expenses_details.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            ' Setting Text selects the matching item in the combo, which gives Edit a SelectedItem
            ' to read the Key from. The picker is left alone because the row is already on the
            ' listed day.
            cmbExpenses.Text = Item.SubItems(2).Text
            txtAmountPaid.Text = Item.SubItems(4).Text
            txtDescription.Text = Item.SubItems(5).Text
        End If
    End Sub

    Private Sub dtpExpenseDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpenseDate.ValueChanged
        ' Every date change relists that day's rows and resets the form to "Add" mode.
        Refresh_LV()
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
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

    Private Sub txtAmountPaid_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtAmountPaid.KeyPress
        ' Only digits and control keys such as Backspace get through. A typed '.' or '-' is marked
        ' Handled and never reaches the box.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Function Check_cmbExpenses() As Boolean
        Dim passed As Boolean = False
        ' Only emptiness of the displayed text is checked.
        If cmbExpenses.Text.Length > 0 Then
            err1.SetError(cmbExpenses, String.Empty)
            passed = True
        Else
            err1.SetError(cmbExpenses, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtAmountPaid() As Boolean
        Dim passed As Boolean = False
        If txtAmountPaid.Text.Length > 0 Then
            err1.SetError(txtAmountPaid, String.Empty)
            passed = True
        Else
            err1.SetError(txtAmountPaid, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtDescription() As Boolean
        Dim passed As Boolean = False
        If txtDescription.Text.Length > 0 Then
            err1.SetError(txtDescription, String.Empty)
            passed = True
        Else
            err1.SetError(txtDescription, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' Checks stop at the first failure, so later fields keep their previous error icons.
        If Check_cmbExpenses() = False Then Return False
        If Check_txtAmountPaid() = False Then Return False
        If Check_txtDescription() = False Then Return False
        Return True
    End Function
End Class
