' Maintains per-frame price rows in t_frame_price, alongside a list of t_framestocks rows to pick
' frames from. Picking a stock row fills the code, name and stock balance, and proposes a price
' category. Picking a price row loads it for editing or deletion and looks up its stock balance.
' lbl_Mode carries the state: Refresh_LV sets it to "Add", selecting a price row sets it to "Edit
' / Delete", and the edit and delete buttons act only in the latter. Saving a new price also flags
' the matching t_framestocks rows, which the "Price Not Set" filter relies on.
Imports System.Data.SqlServerCe
Public Class frmFramePrice
    ''' <summary>
    ''' Shared by every handler on this form; the insert and update paths open it only when it is
    ''' closed, and close it after their commands.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    Private Sub frmFramePrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Refresh_LV()
        Call Show_Frame_Lists("")
    End Sub
    ''' <summary>
    ''' Condition is handed to STRSQL.t_framestocks; callers here pass either an empty string or a
    ''' WHERE clause on alias a with a leading space.
    ''' </summary>
    Sub Show_Frame_Lists(ByVal Condition As String)
        MCP_CE.Fill_ListView(STRSQL.t_framestocks(Condition), "Record ID", lv_t_framestocks, Connnayan_hospital)
        ' Widths are set after the fill. The stocks query must yield at least nine columns or the
        ' index 8 lookup throws, and the selection handler reads column 7 as the stock balance.
        With lv_t_framestocks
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
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Add does not check lbl_Mode, so pressing it while a price row is loaded inserts a
            ' new row from the form values; the id column is left out of the insert.
            If Validate_Entry = True Then
                Dim Com As New SqlCeCommand
                Com.CommandText = "Insert into t_frame_price(frame_code, frame_name, price_cat, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@frame_code, @frame_name, @price_cat, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
                Com.Connection = Connnayan_hospital
                With Com.Parameters
                    .AddWithValue("@frame_code", txtFrameCode.Text)
                    .AddWithValue("@frame_name", txtFrameName.Text)
                    .AddWithValue("@price_cat", txtPriceCat.Text)
                    .AddWithValue("@cost_per_pcs", txtCostPerPcs.Text)
                    .AddWithValue("@mrp_per_pcs", txtMrpPerPcs.Text)
                    .AddWithValue("@profit_per_pcs", txtProfitPerPcs.Text)
                End With
                ' Both commands run on the same open connection: the insert first, then the flag
                ' update keyed on the same frame code text.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                Com.ExecuteNonQuery()
                ' Setting price_updated to '1' takes the frame out of the "Price Not Set" filter,
                ' which selects rows where that column is NULL.
                Com = New SqlCeCommand("Update t_framestocks SET  price_updated = '1' where  frame_code = @frame_code", Connnayan_hospital)
                Com.Parameters.AddWithValue("@frame_code", txtFrameCode.Text)
                Com.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Clearing and refreshing returns the form to Add mode with a freshly proposed ID.
                Call MCP.ClearAll(Me)
                Call Refresh_LV()
            End If


        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only a selection in the price list sets this mode, so pressing Edit without one does
            ' nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim Com As New SqlCeCommand
                    Com.CommandText = "UPDATE t_frame_price  SET  frame_code= @frame_code, frame_name= @frame_name, price_cat= @price_cat, cost_per_pcs= @cost_per_pcs, mrp_per_pcs= @mrp_per_pcs, profit_per_pcs= @profit_per_pcs where  id = @id"
                    Com.Connection = Connnayan_hospital
                    With Com.Parameters
                        .AddWithValue("@frame_code", txtFrameCode.Text)
                        .AddWithValue("@frame_name", txtFrameName.Text)
                        .AddWithValue("@price_cat", txtPriceCat.Text)
                        .AddWithValue("@cost_per_pcs", txtCostPerPcs.Text)
                        .AddWithValue("@mrp_per_pcs", txtMrpPerPcs.Text)
                        .AddWithValue("@profit_per_pcs", txtProfitPerPcs.Text)
                        ' Val reads the padded ID text, so "007" becomes 7. Every column,
                        ' including frame_code, is overwritten, but price_updated in t_framestocks
                        ' is not touched here.
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    Com.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    Call MCP.ClearAll(Me)
                    Call Refresh_LV()
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Deletion still requires every field to pass validation, even though only the record
            ' ID is used.
            If Validate_Entry() = True Then
                ' The ID is forced through Val and CInt, so only an integer reaches the SQL text.
                MCP_CE.ExcuteQuery("delete from t_frame_price where id = " & CInt(Val(txtRecordID.Text)) & "", Connnayan_hospital)
                Call MCP.ClearAll(Me)
                Call Refresh_LV()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to Add mode, proposes the next ID and reloads the price list. It runs on
    ''' load, after each save, edit or delete, and on Refresh or Cancel.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The "000" format zero-pads a numeric ID, so a value of 7 shows as 007, while 1234 shows
        ' in full.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_frame_price", Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.t_frame_price(Nothing), "Record ID", lv_t_frame_price, Connnayan_hospital)
        With lv_t_frame_price
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' SelectedIndexChanged also fires when the selection is cleared, hence the count check before
    ''' reading the first item.
    ''' </summary>
    Private Sub lv_t_frame_price_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_frame_price.SelectedIndexChanged
        If lv_t_frame_price.SelectedItems.Count <> 0 Then
            Dim rec As ListViewItem = lv_t_frame_price.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            ' SubItems 0 to 6 are read in the same order as the insert columns, with the ID first.
            txtRecordID.Text = rec.SubItems(0).Text
            txtFrameCode.Text = rec.SubItems(1).Text
            txtFrameName.Text = rec.SubItems(2).Text
            txtPriceCat.Text = rec.SubItems(3).Text
            txtCostPerPcs.Text = rec.SubItems(4).Text
            txtMrpPerPcs.Text = rec.SubItems(5).Text
            txtProfitPerPcs.Text = rec.SubItems(6).Text
            Dim dt As New DataTable
            ' Quotes in the frame code are doubled so the code can sit inside a quoted SQL
            ' literal.
            dt = MCP_CE.GetDataTable(STRSQL.t_framestocks(" where a.frame_code = '" & Replace(rec.SubItems(1).Text, "'", "''") & "'"), Connnayan_hospital)
            ' A selected frame code with no row in t_framestocks leaves the stock balance blank.
            If dt.Rows.Count > 0 Then
                txt_Retail_Stock_Bal.Text = dt.Rows(0)("Available Quantity")
            Else
                txt_Retail_Stock_Bal.Text = ""
            End If
            rec = Nothing
        End If
    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV()
    End Sub
    ''' <summary>
    ''' Refresh and Cancel do the same thing: clear all inputs and return to Add mode.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV()
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter moves focus through the entry fields in order: code, name, price category, cost, MRP,
    ''' then profit.
    ''' </summary>
    Private Sub txtFrameCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtFrameName.Focus()
        End If
    End Sub

    Private Sub txtFrameName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPriceCat.Focus()
        End If
    End Sub

    Private Sub txtPriceCat_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPriceCat.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCostPerPcs.Focus()
        End If
        ' Only digits and control keys pass, so decimal points and minus signs cannot be typed.
        ' Enter is a control character, so it is let through after moving focus.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtCostPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMrpPerPcs.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtMrpPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrpPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtProfitPerPcs.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Typing here is limited to digits, but the MRP/cost recalculation also writes this box. That
    ''' can set a negative value, such as -50 for MRP 100 and cost 150.
    ''' </summary>
    Private Sub txtProfitPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProfitPerPcs.KeyPress
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Each Check_ function treats any non-empty text as valid. It clears the error icon on success
    ''' and sets a required-field message on failure.
    ''' </summary>
    Function Check_txtFrameCode() As Boolean
        If txtFrameCode.Text.Length > 0 Then
            Me.err1.SetError(txtFrameCode, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtFrameCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtFrameName() As Boolean
        If txtFrameName.Text.Length > 0 Then
            Me.err1.SetError(txtFrameName, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtFrameName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtPriceCat() As Boolean
        If txtPriceCat.Text.Length > 0 Then
            Me.err1.SetError(txtPriceCat, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtPriceCat, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtCostPerPcs() As Boolean
        If txtCostPerPcs.Text.Length > 0 Then
            Me.err1.SetError(txtCostPerPcs, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtCostPerPcs, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtMrpPerPcs() As Boolean
        If txtMrpPerPcs.Text.Length > 0 Then
            Me.err1.SetError(txtMrpPerPcs, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtMrpPerPcs, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtProfitPerPcs() As Boolean
        If txtProfitPerPcs.Text.Length > 0 Then
            Me.err1.SetError(txtProfitPerPcs, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtProfitPerPcs, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' AndAlso stops at the first empty field, so only that field gets an error icon. If one of the
    ''' first five checks fails, the outer If has no Else, and the function ends returning the
    ''' Boolean default, False.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        If Check_txtFrameCode() = True AndAlso Check_txtFrameName() = True AndAlso Check_txtPriceCat() = True AndAlso Check_txtCostPerPcs() = True AndAlso Check_txtMrpPerPcs() = True Then
            If Check_txtProfitPerPcs() = True Then
                Return True

            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Each keystroke re-queries with an exact-match filter, so a partial code matches nothing.
    ''' </summary>
    Private Sub txtSearchFrameCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchFrameCode.TextChanged

        Show_Frame_Lists(" where a.frame_code = '" + Replace(txtSearchFrameCode.Text, "'", "''") + "'")
    End Sub
    Private Sub txtSearchFrameName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchFrameName.TextChanged

        Show_Frame_Lists(" where a.frame_name = '" + Replace(txtSearchFrameName.Text, "'", "''") + "'")
    End Sub

    ''' <summary>
    ''' Picking a stock row fills the fields needed for a new price but leaves lbl_Mode as it was.
    ''' </summary>
    Private Sub lv_t_framestocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_framestocks.SelectedIndexChanged
        If lv_t_framestocks.SelectedItems.Count <> 0 Then
            Dim rec As ListViewItem = lv_t_framestocks.SelectedItems(0)
            txtFrameCode.Text = rec.SubItems(1).Text
            txtFrameName.Text = rec.SubItems(2).Text
            txt_Retail_Stock_Bal.Text = rec.SubItems(7).Text
            ' The price category is proposed from MCP_CE.GetCountPlus1 over existing price rows
            ' with this frame code, formatted as a whole number.
            txtPriceCat.Text = Format(MCP_CE.GetCountPlus1("t_frame_price", " where frame_code = '" + Replace(rec.SubItems(1).Text, "'", "''") + "'", Connnayan_hospital), "0")
            rec = Nothing
        End If
    End Sub

    Private Sub txtMrpPerPcs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMrpPerPcs.TextChanged, txtCostPerPcs.TextChanged
        ' Val turns empty or non-numeric text into 0, so with MRP 1500 and cost 1200 this shows
        ' 300, and with an empty cost it shows 1500. Both MRP and cost edits trigger this recalculation.
        txtProfitPerPcs.Text = Val(txtMrpPerPcs.Text) - Val(txtCostPerPcs.Text)
    End Sub

    ''' <summary>
    ''' Any other combo text leaves the stock list unchanged.
    ''' </summary>
    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        Select Case cmbAlphabet.Text
            Case "All Frame Stocks"
                Show_Frame_Lists("")

            Case "Price Not Set"
                Show_Frame_Lists(" where a.price_updated is NULL")

        End Select
    End Sub

End Class
