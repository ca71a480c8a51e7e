' Maintains two related lookup tables: named groups with an allow-sale value, and items that
' belong to a group by its name. The group and item panels each have their own validation, add,
' edit and delete handlers, and all of them share one connection field. Selecting a row in either
' list view copies that row into the input fields and switches the mode label to "Edit / Delete".
' Edit and delete act only in that mode. Every successful change clears the form and calls
' Refresh_LV, which puts the mode back to "Add" and reloads both lists.
Imports System.Data.SqlServerCe
Public Class frmMiscellenious
    ''' <summary>
    ''' Shared by every handler. The write handlers open it only when it is closed and close it
    ''' after their command, so it is left closed between actions.
    ''' </summary>
    Private Connnayan_hospital As New SqlCeConnection(MCP.cn())
    ''' <summary>
    ''' Any text counts as filled, so a single space passes. A pass clears the error icon and a fail
    ''' sets it, which keeps the icon in step with the last check.
    ''' </summary>
    Public Function Check_txtGroupName() As Boolean
        Dim n As Integer = txtGroupName.Text.Length
        If n > 0 Then
            err1.SetError(txtGroupName, String.Empty)
            Return True
        Else
            err1.SetError(txtGroupName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_cmbAllowSale() As Boolean
        Dim n As Integer = cmbAllowSale.Text.Length
        If n > 0 Then
            err1.SetError(cmbAllowSale, String.Empty)
            Return True
        Else
            err1.SetError(cmbAllowSale, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Stops at the first failing field, so a stale icon on cmbAllowSale is not refreshed while
    ''' txtGroupName is still empty.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        If Check_txtGroupName() = False Then
            Return False
        End If
        If Check_cmbAllowSale() = False Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Lists and predicted IDs are loaded before the group combo is filled, so the first Refresh_LV
    ''' runs with an empty group name and shows every item.
    ''' </summary>
    Private Sub frmMiscellenious_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Refresh_LV()
        Fill_Combo_Single_Item(cmbGroupName, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Called after each add, edit, delete, cancel and group change, so it also serves as the reset
    ''' back to "Add" mode. Only the mode label is reset here; the record fields are cleared by the
    ''' callers.
    ''' </summary>
    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next IDs are predicted for display. Format pads to at least three digits, so 7
        ' becomes "007", while 1234 stays "1234".
        txtRecordNo.Text = Format(GetMaxIDPlus1("slno", "m_miscellaneous_items", Connnayan_hospital, Nothing), "000")
        txt_G_Record_ID.Text = Format(GetMaxIDPlus1("id", "m_miscellaneous_group", Connnayan_hospital, Nothing), "000")
        Fill_ListView(m_miscellaneous_group(Nothing), "Record ID", lstGropNames, Connnayan_hospital)
        ' With a group chosen, the item list and the next serial are limited to that group.
        ' Otherwise all items are listed and txtSerial keeps whatever it held.
        If cmbGroupName.Text.Length > 0 Then
            ' Single quotes are doubled before the name is put into the SQL text, so a group named
            ' O'Brien is sent as O''Brien.
            Fill_ListView(m_miscellaneous_items(" where a.group_name = '" & cmbGroupName.Text.Replace("'", "''") & "'"), "Record ID", lstGroupItems, Connnayan_hospital)
            ' The serial is the group's current item count plus one. For example, three items in
            ' the group give "4". It is stored as text and later sent as the @serial value.
            txtSerial.Text = CStr(GetCountPlus1("m_miscellaneous_items", " where group_name = '" & cmbGroupName.Text.Replace("'", "''") & "'", Connnayan_hospital))
        Else
            Fill_ListView(m_miscellaneous_items(Nothing), "Record ID", lstGroupItems, Connnayan_hospital)
        End If
        ' These five widths assume the item query returns at least five columns, since Columns(4)
        ' must exist.
        With lstGroupItems
            .Columns(0).Width = 100
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' Enter moves focus from group to code to name, for keyboard entry.
    ''' </summary>
    Private Sub cmbGroupName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGroupName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtItemCode.Focus()
        End If
    End Sub
    Private Sub txtItemCode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtItemName.Focus()
        End If
    End Sub
    Private Sub txtItemName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
    End Sub
    Public Function Check_cmbGroupName() As Boolean
        Dim n As Integer = cmbGroupName.Text.Length
        If n > 0 Then
            err1.SetError(cmbGroupName, String.Empty)
            Return True
        Else
            err1.SetError(cmbGroupName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtItemCode() As Boolean
        Dim n As Integer = txtItemCode.Text.Length
        If n > 0 Then
            err1.SetError(txtItemCode, String.Empty)
            Return True
        Else
            err1.SetError(txtItemCode, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtItemName() As Boolean
        Dim n As Integer = txtItemName.Text.Length
        If n > 0 Then
            err1.SetError(txtItemName, String.Empty)
            Return True
        Else
            err1.SetError(txtItemName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Group, code and name are checked in that order and stop at the first failure. The serial is
    ''' not checked because Refresh_LV fills it.
    ''' </summary>
    Public Function Validate_Group_items_Entry() As Boolean
        If Check_cmbGroupName() = False Then
            Return False
        End If
        If Check_txtItemCode() = False Then
            Return False
        End If
        If Check_txtItemName() = False Then
            Return False
        End If
        Return True
    End Function
    Private Sub btn_Add_Click(sender As System.Object, e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Group_items_Entry() = True Then
                ' The group name is saved because ClearAll and Refresh_LV run before the next
                ' step. Putting it back lets the next item go into the same group without picking
                ' it again.
                Dim tempgroupname As String = cmbGroupName.Text
                Dim cmd As New SqlCeCommand()
                ' Parameters carry the values, so no quoting is needed here, unlike the filter
                ' strings built in Refresh_LV.
                cmd.CommandText = ("Insert into m_miscellaneous_items(group_name, serial, item_code, item_name) Values (@group_name, @serial, @item_code, @item_name)")
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", cmbGroupName.Text)
                    .AddWithValue("@serial", txtSerial.Text)
                    .AddWithValue("@item_code", txtItemCode.Text)
                    .AddWithValue("@item_name", txtItemName.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                ' This message is shown only after ExecuteNonQuery returns. A failure jumps to the
                ' Catch block, and the form is not cleared.
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
                cmbGroupName.Text = tempgroupname

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Shows the short message followed by the full exception text, including the stack
            ' trace.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Acts only after a list row was selected. No field validation runs here, so empty fields are
    ''' written as they are.
    ''' </summary>
    Private Sub btn_Edit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                Dim cmd As New SqlCeCommand()
                cmd.CommandText = ("UPDATE m_miscellaneous_items " & " SET " & " group_name=  @group_name," & "serial=  @serial," & "item_code=  @item_code," & "item_name=  @item_name" & " where slno = @slno")
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", cmbGroupName.Text)
                    .AddWithValue("@serial", txtSerial.Text)
                    .AddWithValue("@item_code", txtItemCode.Text)
                    .AddWithValue("@item_name", txtItemName.Text)
                    ' The row to update is identified by the record number that was copied from
                    ' column 0 of the selected row.
                    .AddWithValue("@slno", txtRecordNo.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record updated successfully.")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Column positions must match the item query: 0 record number, 1 group, 2 serial, 3 code, 4
    ''' name. Setting cmbGroupName.Text here does not reload the list.
    ''' </summary>
    Private Sub lstGroupItems_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstGroupItems.SelectedIndexChanged
        If lstGroupItems.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        With lstGroupItems.SelectedItems(0)
            cmbGroupName.Text = .SubItems(1).Text
            lbl_Mode.Text = "Edit / Delete"
            txtRecordNo.Text = .SubItems(0).Text
            txtSerial.Text = .SubItems(2).Text
            txtItemCode.Text = .SubItems(3).Text
            txtItemName.Text = .SubItems(4).Text
        End With
    End Sub
    Private Sub btn_Delete_Click(sender As System.Object, e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Val turns the record text into a number, so "007" becomes 7, and empty or
            ' non-numeric text becomes 0.
            ExcuteQuery("delete from m_miscellaneous_items where slno = " & Val(txtRecordNo.Text) & "", Connnayan_hospital)
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    Private Sub btn_Refresh_Click(sender As System.Object, e As System.EventArgs) Handles btn_Refresh.Click
        Refresh_LV()
    End Sub
    Private Sub btn_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Picking a different group reloads the item list and the next serial for that group.
    ''' </summary>
    Private Sub cmbGroupName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbGroupName.SelectedIndexChanged
        Refresh_LV()
    End Sub
    Private Sub btn_G_Add_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand()
                cmd.CommandText = ("Insert into m_miscellaneous_group(group_name, allow_sale) Values (@group_name, @allow_sale)")
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", txtGroupName.Text)
                    .AddWithValue("@allow_sale", cmbAllowSale.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
                ' The combo is reloaded so the new group can be picked for items straight away.
                ' The item lists were already refreshed with the cleared fields.
                Fill_Combo_Single_Item(cmbGroupName, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Private Sub btn_G_Edit_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Edit.Click
        Try
            ' lbl_Mode_01 is set only by a group-list selection. Refresh_LV resets lbl_Mode, not
            ' this label.
            If lbl_Mode_01.Text = "Edit / Delete" Then
                Dim cmd As New SqlCeCommand()
                cmd.CommandText = ("UPDATE m_miscellaneous_group " & " SET " & " group_name=  @group_name," & "allow_sale=  @allow_sale" & " where id = @id")
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@group_name", txtGroupName.Text)
                    .AddWithValue("@allow_sale", cmbAllowSale.Text)
                    ' The id comes from the selected group row. The same text is bound again in
                    ' the items update below.
                    .AddWithValue("@id", txt_G_Record_ID.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                ' Items store their group's name rather than its id, so they take the new name
                ' first, matched by the name the group row still holds.
                Dim cmdItems As New SqlCeCommand("UPDATE m_miscellaneous_items SET group_name = @group_name where group_name IN (select group_name from m_miscellaneous_group where id = @id)", Connnayan_hospital)
                cmdItems.Parameters.AddWithValue("@group_name", txtGroupName.Text)
                cmdItems.Parameters.AddWithValue("@id", txt_G_Record_ID.Text)
                cmdItems.ExecuteNonQuery()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record updated successfully.")
                ClearAll(Me)
                Refresh_LV()
                ' The group combo is reloaded so the renamed group can be picked for items at once.
                Fill_Combo_Single_Item(cmbGroupName, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Private Sub btn_G_Delete_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Delete.Click
        If lbl_Mode_01.Text = "Edit / Delete" Then
            ' Only the group row is removed by id, and items that hold its name are not touched
            ' here. Val gives 0 for empty text.
            ExcuteQuery("delete from m_miscellaneous_group where id = " & Val(txt_G_Record_ID.Text) & "", Connnayan_hospital)
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the item panel's refresh button, this one also clears all fields first.
    ''' </summary>
    Private Sub btn_G_Refresh_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Refresh.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_G_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_G_Close_Click(sender As System.Object, e As System.EventArgs) Handles btn_G_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Column positions must match the group query: 0 id, 1 name, 2 allow-sale value.
    ''' </summary>
    Private Sub lstGropNames_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstGropNames.SelectedIndexChanged
        If lstGropNames.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        With lstGropNames.SelectedItems(0)
            lbl_Mode_01.Text = "Edit / Delete"
            txt_G_Record_ID.Text = .SubItems(0).Text
            txtGroupName.Text = .SubItems(1).Text
            cmbAllowSale.Text = .SubItems(2).Text
        End With
    End Sub
End Class
