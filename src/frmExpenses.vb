Imports System.Data.SqlServerCe

Public Class frmExpenses
    ''' <summary>
    ''' A form-level connection is opened for each command and closed after it, as on the other list
    ''' forms.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading shows the current expense heads and prepares an "Add" entry with the next id.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' Only the name is inserted. The id column is supplied by the table, and
                ' txtRecordID is not read here.
                cmd.CommandText = "Insert into m_expenses(expenses) Values (@expenses)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@expenses", txtExpenses.Text)
                End With
                ' If a command fails, Close is skipped, and this check keeps Open from being
                ' called on a connection that is already open.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' The box shows the message followed by the full exception text with its stack trace.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit works only after a list row was picked, because that sets lbl_Mode to "Edit /
            ' Delete".
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_expenses  SET  expenses= @expenses where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@expenses", txtExpenses.Text)
                        ' Val turns the padded id back into a number, so "012" gives 12. An empty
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
            ' Delete is keyed on the same id as Edit and also needs "Edit / Delete" mode.
            Dim cmd As New SqlCeCommand("delete from m_expenses where id = @id", Connnayan_hospital)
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
        ' GetMaxIDPlus1's result is padded to three digits for display, so 9 shows as 009.
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "m_expenses", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.m_expenses(Nothing), "Record ID", lv_m_expenses, Connnayan_hospital)
        ' Two columns are expected, id first and name second, matching the indexes used by the
        ' selection handler.
        With lv_m_expenses
            .Columns(0).Width = 60
            .Columns(1).Width = 350
        End With
    End Sub

    Private Sub lv_m_expenses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_expenses.SelectedIndexChanged
        If lv_m_expenses.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_expenses.SelectedItems(0)
            ' Picking a row switches to "Edit / Delete" and loads its id and name.
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtExpenses.Text = Item.SubItems(1).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel both clear the inputs and rebuild the list in "Add" mode.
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

    Function Check_txtExpenses() As Boolean
        Dim passed As Boolean = False
        ' Any non-empty text passes, and clearing the error on success removes an earlier icon.
        If txtExpenses.Text.Length > 0 Then
            err1.SetError(txtExpenses, String.Empty)
            passed = True
        Else
            err1.SetError(txtExpenses, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' The single rule returns False before the final True.
        If Check_txtExpenses() = False Then Return False
        Return True
    End Function
End Class
