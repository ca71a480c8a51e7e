Imports System.Data.SqlServerCe
Public Class frmFrameFilter
    ''' <summary>
    ''' The values of each frame filter (m_frame_filter). The purchase and stock screens fill their
    ''' Type, Frame Shape, Material and Style combos from the rows of those filters.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmFrameFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The filter names are loaded before Refresh_LV reads cmbFilter's text to decide which
        ' values to list.
        Fill_Filters()
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' Whatever text is in cmbFilter is saved as the filter, so typing a new name
                ' starts a new filter. slno is not written here.
                cmd.CommandText = "Insert into m_frame_filter(filter, filter_value) Values (@filter, @filter_value)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@filter", cmbFilter.Text)
                    .AddWithValue("@filter_value", txtFilterValue.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Unlike ClearAll alone, this keeps the chosen filter for the next value.
                Clear_Keep_Filter()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    ' This table is keyed on slno rather than id.
                    cmd.CommandText = "UPDATE m_frame_filter  SET  filter= @filter, filter_value= @filter_value where  slno = @slno"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@filter", cmbFilter.Text)
                        .AddWithValue("@filter_value", txtFilterValue.Text)
                        ' Val turns the padded number back into an integer, so "021" gives 21. An
                        ' empty box gives 0.
                        .AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    Clear_Keep_Filter()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Delete needs "Edit / Delete" mode, which only a picked row sets.
            Dim cmd As New SqlCeCommand("delete from m_frame_filter where slno = @slno", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            Clear_Keep_Filter()
        End If
    End Sub

    ''' <summary>
    ''' Clears the fields but keeps the chosen filter, so several values of one filter are entered
    ''' in a row; the combo is filled again, since a new filter may have been typed in.
    ''' </summary>
    Sub Clear_Keep_Filter()
        Dim Filter As String = cmbFilter.Text
        MCP.ClearAll(Me)
        Fill_Filters()
        ' Restoring the text may select the filter and list its values. Refresh_LV lists them
        ' again anyway, after showing the next slno.
        cmbFilter.Text = Filter
        Refresh_LV()
    End Sub

    Sub Fill_Filters()
        ' The same combo fill runs on load and after each save or delete.
        MCP_CE.Fill_Combo_Single_Item(cmbFilter, "filter", "m_frame_filter", "", Connnayan_hospital)
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next slno is padded to three digits, so 5 shows as 005.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("slno", "m_frame_filter", Connnayan_hospital, Nothing), "000")
        Show_Filter_Values()
    End Sub

    ''' <summary>
    ''' Lists the values of the chosen filter, or of every filter when none is chosen.
    ''' </summary>
    Sub Show_Filter_Values()
        If cmbFilter.Text.Length > 0 Then
            ' Quotes are doubled, so Kid's gives " where a.filter = 'Kid''s' order by
            ' a.filter_value".
            MCP_CE.Fill_ListView(STRSQL.m_frame_filter(" where a.filter = '" & Replace(cmbFilter.Text, "'", "''") & "' order by a.filter_value"), "Record ID", lv_m_frame_filter, Connnayan_hospital)
        Else
            ' With no filter chosen, every row is sorted by filter and then by value.
            MCP_CE.Fill_ListView(STRSQL.m_frame_filter(" order by a.filter, a.filter_value"), "Record ID", lv_m_frame_filter, Connnayan_hospital)
        End If
        ' Three columns are expected: slno, filter and value. The selection handler reads them
        ' back by those indexes.
        With lv_m_frame_filter
            .Columns(0).Width = 60
            .Columns(1).Width = 120
            .Columns(2).Width = 230
        End With
    End Sub

    Private Sub cmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFilter.SelectedIndexChanged
        ' Choosing a filter only relists its values; lbl_Mode and txtRecordID are left as they
        ' are.
        Show_Filter_Values()
    End Sub

    Private Sub lv_m_frame_filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_frame_filter.SelectedIndexChanged
        If lv_m_frame_filter.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_frame_filter.SelectedItems(0)
            ' The filter goes first: choosing it lists that filter's values again, and the lines
            ' after it must not be undone by that.
            cmbFilter.Text = Item.SubItems(1).Text
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtFilterValue.Text = Item.SubItems(2).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel do not refill the filter combo, unlike Clear_Keep_Filter.
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub cmbFilter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFilter.KeyPress
        ' ChrW(Keys.Enter) is the carriage-return character, so pressing Enter in the combo moves
        ' on to the value box.
        If e.KeyChar = ChrW(Keys.Enter) Then txtFilterValue.Focus()
    End Sub

    Function Check_cmbFilter() As Boolean
        ' Only emptiness is checked. The ErrorProvider icon is cleared on success.
        If cmbFilter.Text.Length > 0 Then
            err1.SetError(cmbFilter, String.Empty)
            Return True
        Else
            err1.SetError(cmbFilter, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtFilterValue() As Boolean
        If txtFilterValue.Text.Length > 0 Then
            err1.SetError(txtFilterValue, String.Empty)
            Return True
        Else
            err1.SetError(txtFilterValue, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' AndAlso stops at an empty filter, so the value check does not run and its icon keeps its
        ' previous state.
        Return Check_cmbFilter() AndAlso Check_txtFilterValue()
    End Function
End Class
