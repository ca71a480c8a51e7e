Imports System.Data.SqlServerCe

''' <summary>
''' Maintains units in m_medicine_unit, each with a name and a quantity per unit, keyed by id.
''' frmMiscelleniousStock lists these units in its unit combo by id and unit_name.
''' </summary>
Public Class frmMedicineUnit
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmMedicineUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The reload on open sets the mode to "Add" and proposes the next id.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Both the unit name and the quantity must have text before anything is written.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' The quantity is sent as the box's text without conversion. The key filter below
                ' keeps it to digits only when it is typed.
                cmd.CommandText = "Insert into m_medicine_unit(unit_name, quantity_per_unit) Values (@unit_name, @quantity_per_unit)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@unit_name", txtUnitName.Text)
                    .AddWithValue("@quantity_per_unit", txtQuantityPerUnit.Text)
                End With
                ' The connection is opened only when closed, which also reuses one left open by a
                ' command that failed.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' A failure shows the message and full exception text, and the boxes keep their
            ' values.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit does nothing until a row is picked, because the id shown in "Add" mode is only
            ' a proposal.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_medicine_unit  SET  unit_name= @unit_name, quantity_per_unit= @quantity_per_unit where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@unit_name", txtUnitName.Text)
                        .AddWithValue("@quantity_per_unit", txtQuantityPerUnit.Text)
                        ' The id is read through Val, so "003" gives 3 and an empty box gives 0.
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
            ' The unit is deleted immediately, with no confirmation and no Try around the database
            ' call.
            Dim cmd As New SqlCeCommand("delete from m_medicine_unit where id = @id", Connnayan_hospital)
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
        ' The next id is padded to three digits, so 9 shows as 009.
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "m_medicine_unit", Connnayan_hospital, Nothing), "000")
        ' The columns are id, unit name and quantity per unit, in the order the selection handler
        ' reads them.
        Fill_ListView(STRSQL.m_medicine_unit(Nothing), "Record ID", lv_m_medicine_unit, Connnayan_hospital)
        With lv_m_medicine_unit
            .Columns(0).Width = 60
            .Columns(1).Width = 200
            .Columns(2).Width = 150
        End With
    End Sub

    Private Sub lv_m_medicine_unit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_medicine_unit.SelectedIndexChanged
        ' Deselection raises this event too, so the count check protects SelectedItems(0).
        If lv_m_medicine_unit.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_medicine_unit.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtUnitName.Text = Item.SubItems(1).Text
            ' The quantity comes back as list text and is saved as text again on edit.
            txtQuantityPerUnit.Text = Item.SubItems(2).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
        ' Clearing before the reload leaves only the proposed id in the form.
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        ' Cancel leaves a picked row and returns to "Add" mode.
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub txtQuantityPerUnit_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtQuantityPerUnit.KeyPress
        ' Only digits and control keys such as Backspace reach the box. Setting Handled drops
        ' every other typed key, so typing 1a2 leaves 12.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Function Check_txtUnitName() As Boolean
        Dim passed As Boolean = False
        If txtUnitName.Text.Length > 0 Then
            err1.SetError(txtUnitName, String.Empty)
            passed = True
        Else
            err1.SetError(txtUnitName, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtQuantityPerUnit() As Boolean
        Dim passed As Boolean = False
        ' Because of the key filter, a non-empty box normally holds digits, but this check tests
        ' only that some text exists.
        If txtQuantityPerUnit.Text.Length > 0 Then
            err1.SetError(txtQuantityPerUnit, String.Empty)
            passed = True
        Else
            err1.SetError(txtQuantityPerUnit, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' The unit name is checked first. While it is empty, the quantity box keeps whatever error
        ' icon it had.
        If Check_txtUnitName() = False Then Return False
        If Check_txtQuantityPerUnit() = False Then Return False
        Return True
    End Function
End Class
