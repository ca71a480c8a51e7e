' Records dated expense entries in the t_fy_expenses table of a local SQL Server Compact database,
' with add, edit and delete driven by one form. A single connection field is shared by every
' query: commands open it only if closed and close it after running. Refresh_LV reloads the list
' for the date in dtpExpenseDate and puts the form back into "Add" mode, while a click on a list
' row switches it to "Edit / Delete" and copies the row into the inputs. Picking a sub-head from
' the second list fills the group and head fields, and changing the date recomputes the year and
' month choices.
Imports System
Imports System.Data
Imports System.Data.SqlServerCe

Public Class frmcgExpenses

    ''' <summary>
    ''' Shared by every handler below; the Add and Edit paths open it on demand and close it after
    ''' ExecuteNonQuery.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    ''' <summary>
    ''' The list is loaded before the combos; both the group filter combo and the group input are
    ''' filled from the same group_code column.
    ''' </summary>
    Private Sub frmcgExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Refresh_LV()
        Call Fill_Combo_Single_Item(cmb_S_Head, "group_code", "m_ac_head", "", Connnayan_hospital)
        Call Fill_Combo_Single_Item(cmbGroup, "group_code", "m_ac_head", "", Connnayan_hospital)
        Call Fill_Combo_Single_Item(cmbSubGroup, "sub_head", "m_ac_sub_head", "", Connnayan_hospital)
        Fill_cmbFY()

    End Sub
    ''' <summary>
    ''' Rebuilds both choice lists from the picked date, each led by a blank entry so an empty
    ''' selection stays possible. For 15 Mar 2024 FFy is 2024 and SFy is 24 + 1 = 25, giving
    ''' "2023-24" and "2024-25", and the month list gets "Mar-2024".
    ''' </summary>
    Sub Fill_cmbFY()
        cmbFy.Items.Clear()
        cmbFy.Items.Add("")
        Dim FFy As Integer
        ' The four-digit year string is converted implicitly to Integer.
        FFy = dtpExpenseDate.Value.ToString("yyyy")
        Dim SFy As Integer
        ' Val of the two-digit year plus one gives the short form of the following year.
        SFy = Val(dtpExpenseDate.Value.ToString("yy")) + 1
        cmbFy.Items.Add(FFy - 1 & "-" & SFy - 1)
        cmbFy.Items.Add(FFy & "-" & SFy)
        cmbFyMonth.Items.Clear()
        cmbFyMonth.Items.Add("")
        cmbFyMonth.Items.Add(dtpExpenseDate.Value.ToString("MMM") & "-" & FFy)
    End Sub

    ''' <summary>
    ''' Saves only when every required field passes Validate_Entry; a failure leaves the form as it
    ''' is, with error icons showing.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() Then
                Dim mycommand As SqlCeCommand = New SqlCeCommand
                mycommand.CommandText = "Insert into t_fy_expenses(fy, fy_month, group_name, head_name, sub_group, sub_head_name, expense_date, expense_details, amount, pc_ref_no, user_id, remarks) Values (@fy, @fy_month, @group, @head_name, @sub_group, @sub_head_name, @expense_date, @expense_details, @amount, @pc_ref_no, @user_id, @remarks)"
                mycommand.Connection = Connnayan_hospital
                With mycommand.Parameters
                    .AddWithValue("@fy", Me.cmbFy.Text)
                    .AddWithValue("@fy_month", Me.cmbFyMonth.Text)
                    .AddWithValue("@group", Me.cmbGroup.Text)
                    .AddWithValue("@head_name", Me.txtHeadName.Text)
                    .AddWithValue("@sub_group", Me.cmbSubGroup.Text)
                    .AddWithValue("@sub_head_name", Me.txtSubHeadName.Text)
                    .AddWithValue("@expense_date", Me.dtpExpenseDate.Value)
                    .AddWithValue("@expense_details", Me.txtExpenseDetails.Text)
                    ' The amount is passed as text; txtAmount_KeyPress limits typed input to
                    ' digits.
                    .AddWithValue("@amount", Me.txtAmount.Text)
                    .AddWithValue("@pc_ref_no", PC_Ref_No)
                    .AddWithValue("@user_id", Me.txtUserId.Text)
                    .AddWithValue("@remarks", Me.txtRemarks.Text)
                End With
                ' The check avoids opening a connection that is already open, which would throw.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                mycommand.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' ClearAll empties the inputs before Refresh_LV, so the next free record ID and
                ' "Add" mode are set afresh.
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' Closing here lets the next command reopen the shared connection cleanly.
            Connnayan_hospital.Close()
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Nothing happens in "Add" mode; only a row picked from the list sets this mode and
            ' the record ID to update.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim mycommand As SqlCeCommand = New SqlCeCommand
                    ' The row key comes from Val of the record ID text, so "007" matches id 7 and
                    ' non-numeric text gives 0.
                    mycommand.CommandText = "UPDATE t_fy_expenses  SET  fy= @fy, fy_month= @fy_month, group_name= @group, head_name= @head_name, sub_group= @sub_group, sub_head_name= @sub_head_name, expense_date= @expense_date, expense_details= @expense_details, amount= @amount, pc_ref_no= @pc_ref_no, user_id= @user_id, remarks= @remarks where  id = " & Val(Me.txtRecordID.Text) & ""
                    mycommand.Connection = Connnayan_hospital
                    With mycommand.Parameters
                        .AddWithValue("@fy", Me.cmbFy.Text)
                        .AddWithValue("@fy_month", Me.cmbFyMonth.Text)
                        .AddWithValue("@group", Me.cmbGroup.Text)
                        .AddWithValue("@head_name", Me.txtHeadName.Text)
                        .AddWithValue("@sub_group", Me.cmbSubGroup.Text)
                        .AddWithValue("@sub_head_name", Me.txtSubHeadName.Text)
                        .AddWithValue("@expense_date", Me.dtpExpenseDate.Value)
                        .AddWithValue("@expense_details", Me.txtExpenseDetails.Text)
                        .AddWithValue("@amount", Me.txtAmount.Text)
                        .AddWithValue("@pc_ref_no", PC_Ref_No)
                        .AddWithValue("@user_id", Me.txtUserId.Text)
                        .AddWithValue("@remarks", Me.txtRemarks.Text)
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    mycommand.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the row whose ID is in txtRecordID, but only in "Edit / Delete" mode and only when
    ''' the loaded fields still pass validation.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Val turns the displayed ID such as "012" into 12 for the where clause.
            Dim cSQL As String = "delete from t_fy_expenses where id = " & Val(Me.txtRecordID.Text) & ""
            If Validate_Entry() Then
                ExcuteQuery(cSQL, Connnayan_hospital)
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the form back in "Add" mode and shows only the entries dated on the picked day.
    ''' </summary>
    Sub Refresh_LV()
        Me.lbl_Mode.Text = "Add"
        ' The next ID is shown padded to three digits, so 7 appears as "007"; longer numbers keep
        ' all their digits.
        Me.txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_fy_expenses", Connnayan_hospital, Nothing), "000")
        ' The stored date is formatted with style 106 ("dd mon yyyy") and compared with the
        ' picker's date written the same way under the invariant culture, for example "15 Mar
        ' 2024", so only entries from that day are listed.
        Call Fill_ListView(t_fy_expenses(" where CONVERT(nvarchar(15), a.expense_date, 106) = '" & dtpExpenseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", lv_t_fy_expenses, Connnayan_hospital)
        ' Setting widths for indexes 0 to 12 needs the list to have at least 13 columns.
        With Me.lv_t_fy_expenses
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
        End With
    End Sub

    ''' <summary>
    ''' Column order in the list is id, fy, fy_month, group, head, sub group, sub head, date,
    ''' details, amount, column 10, user id and remarks; column 10 is not copied back.
    ''' </summary>
    Private Sub lv_t_fy_expenses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_fy_expenses.SelectedIndexChanged
        If lv_t_fy_expenses.SelectedItems.Count <> 0 Then
            With Me.lv_t_fy_expenses.SelectedItems(0)
                Me.lbl_Mode.Text = "Edit / Delete"
                ' The ID kept here is what the Edit and Delete handlers use for their where
                ' clause.
                Me.txtRecordID.Text = .SubItems(0).Text
                ' Setting the date raises ValueChanged, which recomputes fy and fy_month from this
                ' date. It is set first so the values copied from columns 1 and 2 below are kept.
                Me.dtpExpenseDate.Value = Convert.ToDateTime(.SubItems(7).Text)
                Me.cmbFy.Text = .SubItems(1).Text
                Me.cmbFyMonth.Text = .SubItems(2).Text
                Me.cmbGroup.Text = .SubItems(3).Text
                Me.txtHeadName.Text = .SubItems(4).Text
                Me.cmbSubGroup.Text = .SubItems(5).Text
                Me.txtSubHeadName.Text = .SubItems(6).Text
                Me.txtExpenseDetails.Text = .SubItems(8).Text
                Me.txtAmount.Text = .SubItems(9).Text
                Me.txtUserId.Text = .SubItems(11).Text
                Me.txtRemarks.Text = .SubItems(12).Text
            End With
        End If
    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Call ClearAll(Me)
        Call Refresh_LV()
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call ClearAll(Me)
        Call Refresh_LV()
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter in the details box moves the cursor on to the amount.
    ''' </summary>
    Private Sub txtExpenseDetails_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtExpenseDetails.KeyPress
        If ChrW(Windows.Forms.Keys.Enter) = e.KeyChar Then
            Me.txtAmount.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Only digits and control keys such as Backspace are let through, so a decimal point or minus
    ''' sign cannot be typed.
    ''' </summary>
    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtAmount.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtPcRefNo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If ChrW(Windows.Forms.Keys.Enter) = e.KeyChar Then
            Me.txtUserId.Focus()
        End If
    End Sub
    Private Sub txtUserId_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtUserId.KeyPress
        If ChrW(Windows.Forms.Keys.Enter) = e.KeyChar Then
            Me.txtRemarks.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each Check_ function sets the err1 icon on its control when the text is empty and clears it
    ''' once text is present, returning whether the field may be saved.
    ''' </summary>
    Function Check_cmbFy() As Boolean
        Dim count As Integer
        count = Me.cmbFy.Text.Length
        If (count > 0) Then
            err1.SetError(cmbFy, String.Empty)
            Return True
        Else
            err1.SetError(cmbFy, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbFyMonth() As Boolean
        Dim count As Integer
        count = Me.cmbFyMonth.Text.Length
        If (count > 0) Then
            err1.SetError(cmbFyMonth, String.Empty)
            Return True
        Else
            err1.SetError(cmbFyMonth, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbGroup() As Boolean
        Dim count As Integer
        count = Me.cmbGroup.Text.Length
        If (count > 0) Then
            err1.SetError(cmbGroup, String.Empty)
            Return True
        Else
            err1.SetError(cmbGroup, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtHeadName() As Boolean
        Dim count As Integer
        count = Me.txtHeadName.Text.Length
        If (count > 0) Then
            err1.SetError(txtHeadName, String.Empty)
            Return True
        Else
            err1.SetError(txtHeadName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbSubGroup() As Boolean
        Dim count As Integer
        count = Me.cmbSubGroup.Text.Length
        If (count > 0) Then
            err1.SetError(cmbSubGroup, String.Empty)
            Return True
        Else
            err1.SetError(cmbSubGroup, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtSubHeadName() As Boolean
        Dim count As Integer
        count = Me.txtSubHeadName.Text.Length
        If (count > 0) Then
            err1.SetError(txtSubHeadName, String.Empty)
            Return True
        Else
            err1.SetError(txtSubHeadName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtExpenseDetails() As Boolean
        Dim count As Integer
        count = Me.txtExpenseDetails.Text.Length
        If (count > 0) Then
            err1.SetError(txtExpenseDetails, String.Empty)
            Return True
        Else
            err1.SetError(txtExpenseDetails, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtAmount() As Boolean
        Dim count As Integer
        count = Me.txtAmount.Text.Length
        If (count > 0) Then
            err1.SetError(txtAmount, String.Empty)
            Return True
        Else
            err1.SetError(txtAmount, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Always passes, so the reference number never blocks a save.
    ''' </summary>
    Function Check_txtPcRefNo() As Boolean
        Return True
    End Function

    Function Check_txtUserId() As Boolean
        Dim count As Integer
        count = Me.txtUserId.Text.Length
        If (count > 0) Then
            err1.SetError(txtUserId, String.Empty)
            Return True
        Else
            err1.SetError(txtUserId, "This field is required.")
            Return True
        End If
    End Function

    ''' <summary>
    ''' AndAlso stops at the first failing check, so only that field gets a new error icon and the
    ''' controls checked after it keep whatever icon they had before.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_cmbFy() AndAlso Check_cmbFyMonth() AndAlso Check_cmbGroup() AndAlso Check_txtHeadName() AndAlso Check_cmbSubGroup() AndAlso Check_txtSubHeadName() AndAlso Check_txtExpenseDetails() AndAlso Check_txtAmount() AndAlso Check_txtPcRefNo() Then
            If Check_txtUserId() Then
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Lists the sub-heads of the picked group; single quotes in the group name are doubled so the
    ''' text stays inside the SQL string literal.
    ''' </summary>
    Private Sub cmb_S_Head_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_S_Head.SelectedIndexChanged
        Call Fill_ListView(m_ac_sub_head(" where a.group_name = '" & Replace(Me.cmb_S_Head.Text, "'", "''") & "'"), "Record ID", lv_m_ac_sub_head, Connnayan_hospital)
        ' Widths for indexes 0 to 4 need the sub-head list to have at least five columns.
        With Me.lv_m_ac_sub_head
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' Copies the picked sub-head's group and head names into the entry fields and clears the user
    ''' ID.
    ''' </summary>
    Private Sub lv_m_ac_sub_head_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_ac_sub_head.SelectedIndexChanged
        If lv_m_ac_sub_head.SelectedItems.Count <> 0 Then
            With Me.lv_m_ac_sub_head.SelectedItems(0)
                Me.cmbGroup.Text = .SubItems(1).Text
                Me.txtHeadName.Text = .SubItems(2).Text
                Me.cmbSubGroup.Text = .SubItems(3).Text
                Me.txtSubHeadName.Text = .SubItems(4).Text
                Me.txtUserId.Text = ""

                Dim FFy As Integer
                FFy = dtpExpenseDate.Value.ToString("yyyy")
                Dim SFy As Integer
                SFy = Val(dtpExpenseDate.Value.ToString("yy")) + 1

                ' Sets the year as the current pair, for example "2024-25" for any date in 2024.
                Me.cmbFy.Text = FFy & "-" & SFy
                ' The month text uses the current culture's abbreviated month name, matching the
                ' entry made by Fill_cmbFY.
                Me.cmbFyMonth.Text = dtpExpenseDate.Value.ToString("MMM") & "-" & FFy


            End With
        End If
    End Sub
    ''' <summary>
    ''' Fill_cmbFY runs first so the lists are rebuilt before the current year pair and month are
    ''' selected. The list of entries is not reloaded here; btn_Refresh or a save does that.
    ''' </summary>
    Private Sub dtpExpenseDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpenseDate.ValueChanged
        Fill_cmbFY()
        Dim FFy As Integer
        FFy = dtpExpenseDate.Value.ToString("yyyy")
        Dim SFy As Integer
        SFy = Val(dtpExpenseDate.Value.ToString("yy")) + 1
        Me.cmbFy.Text = FFy & "-" & SFy
        Me.cmbFyMonth.Text = dtpExpenseDate.Value.ToString("MMM") & "-" & FFy
    End Sub
End Class
