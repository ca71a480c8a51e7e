Imports System.Data.SqlServerCe
''' <summary>
''' Entry screen for t_framestocks rows. Every action goes through the single Connnayan_hospital
''' connection. lbl_Mode ("Add" or "Edit / Delete") decides whether Edit and Delete act on the
''' record whose id is in txtRecordID.
''' </summary>
Public Class frmFrameStock
    ''' <summary>
    ''' The stock row of each frame (t_framestocks). The price, purchase and sale screens find a
    ''' frame's stock by its code and only update rows entered here.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    ''' <summary>
    ''' Each combo is filled with the filter_value rows of m_frame_filter whose filter names its
    ''' field. Refresh_LV then sets Add mode and loads the stock list. Search_Frame("") loads the
    ''' frame list with an empty condition, so no where clause is added.
    ''' </summary>
    Private Sub frmFrameStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same filters that frmFramePurchase offers for these four fields.
        MCP_CE.Fill_Combo_Single_Item(cmbFrameType, "filter_value", "m_frame_filter", " where filter = 'Type'", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbShape, "filter_value", "m_frame_filter", " where filter = 'Frame Shape'", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbMaterial, "filter_value", "m_frame_filter", " where filter = 'Material'", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbStyle, "filter_value", "m_frame_filter", " where filter = 'Style'", Connnayan_hospital)
        Refresh_LV()
        Search_Frame("")
    End Sub

    ''' <summary>
    ''' Acts only when all four required boxes are filled. The id is not sent, so the number
    ''' Refresh_LV shows in txtRecordID is only a display here. Any exception is shown in a message
    ''' box and leaves the boxes as they were. That includes CInt overflowing on a pasted quantity
    ''' above Integer.MaxValue.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' price_updated stays NULL, so frmFramePrice lists the frame under "Price Not Set".
                cmd.CommandText = "Insert into t_framestocks(frame_code, frame_name, type, shape, material, style, available_quantity, alert_value) Values (@frame_code, @frame_name, @type, @shape, @material, @style, @available_quantity, @alert_value)"
                cmd.Connection = Connnayan_hospital
                Add_Parameters(cmd)
                ' The shared connection is opened only when it is closed. If ExecuteNonQuery
                ' throws, the Close below is skipped and the connection stays open. This check
                ' then lets the next command run on it as is.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Clearing and then reloading puts the form back in Add mode with the next id and
                ' a fresh list.
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until a row of lv_t_framestocks has been selected, because only that handler
    ''' sets "Edit / Delete". It rewrites every column of the row whose id is shown.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE t_framestocks  SET  frame_code= @frame_code, frame_name= @frame_name, type= @type, shape= @shape, material= @material, style= @style, available_quantity= @available_quantity, alert_value= @alert_value where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    Add_Parameters(cmd)
                    ' Val reads only the leading digits, so a padded id such as "008" becomes 8.
                    ' Empty text becomes 0.
                    cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Add and Edit both call this, so they bind the same eight values from the boxes. Val keeps
    ''' only the leading number, so "12a" becomes 12 and text with no leading digit becomes 0. Combo
    ''' values are sent as typed, whether or not they appear in the list.
    ''' </summary>
    Sub Add_Parameters(ByVal cmd As SqlCeCommand)
        With cmd.Parameters
            .AddWithValue("@frame_code", txtFrameCode.Text)
            .AddWithValue("@frame_name", txtFrameName.Text)
            .AddWithValue("@type", cmbFrameType.Text)
            .AddWithValue("@shape", cmbShape.Text)
            .AddWithValue("@material", cmbMaterial.Text)
            .AddWithValue("@style", cmbStyle.Text)
            .AddWithValue("@available_quantity", CInt(Val(txtAvailableQty.Text)))
            .AddWithValue("@alert_value", CInt(Val(txtAlertValue.Text)))
        End With
    End Sub

    ''' <summary>
    ''' Acts only in Edit / Delete mode. It removes the row whose id is in txtRecordID, then returns
    ''' the form to Add mode.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from t_framestocks where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    ''' <summary>
    ''' Called after every save, delete, refresh and cancel, so after each of these the mode is back
    ''' to "Add".
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Shows the value GetMaxIDPlus1 returns, formatted to at least three digits: 8 shows as
        ' "008" and 1234 as "1234".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_framestocks", Connnayan_hospital, Nothing), "000")
        clsLV.t_framestocks("", lv_t_framestocks, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Columns as clsLV.t_framestocks lists them: 0 id, 1 code, 2 name, 3 type, 4 shape,
    ''' 5 material, 6 style, 7 available quantity, 8 alert value.
    ''' </summary>
    Private Sub lv_t_framestocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_framestocks.SelectedIndexChanged
        ' Selecting a row is the only step that enables Edit and Delete. When the selection is
        ' cleared, the count is 0 and the boxes and mode stay as they are.
        If lv_t_framestocks.SelectedItems.Count <> 0 Then
            With lv_t_framestocks.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                ' Edit and Delete later read this id back through Val.
                txtRecordID.Text = .SubItems(0).Text
                txtFrameCode.Text = .SubItems(1).Text
                txtFrameName.Text = .SubItems(2).Text
                cmbFrameType.Text = .SubItems(3).Text
                cmbShape.Text = .SubItems(4).Text
                cmbMaterial.Text = .SubItems(5).Text
                cmbStyle.Text = .SubItems(6).Text
                txtAvailableQty.Text = .SubItems(7).Text
                txtAlertValue.Text = .SubItems(8).Text
            End With
        End If
    End Sub

    ''' <summary>
    ''' Refresh and Cancel do the same two steps: clear the form, then reload in Add mode.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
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

    Private Sub txtSearchFrameCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchFrameCode.TextChanged
        ' Prefix match on the code, so typing "FR" gives like 'FR%'. Single quotes are doubled, so
        ' a code such as O'K stays inside the literal. An empty box gives like '%', which still
        ' matches every non-null code.
        Search_Frame(" where a.frame_code like '" & Replace(txtSearchFrameCode.Text, "'", "''") & "%'")
    End Sub

    Private Sub txtSearchFrameName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchFrameName.TextChanged
        ' The name matches anywhere ('%text%'), while the code search above matches only from the
        ' start.
        Search_Frame(" where a.frame_name like '%" & Replace(txtSearchFrameName.Text, "'", "''") & "%'")
    End Sub

    Sub Search_Frame(ByVal Condition As String)
        ' The widths below assume the query returns at least three columns.
        MCP_CE.Fill_ListView(STRSQL.m_frame_names(Condition), "Record ID", lvSearchFrames, Connnayan_hospital)
        With lvSearchFrames
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 190
        End With
    End Sub

    ''' <summary>
    ''' Only the code and name are copied, and lbl_Mode is left alone. In Edit / Delete mode, a pick
    ''' here therefore changes the code and name that Edit writes to the selected row.
    ''' </summary>
    Private Sub lvSearchFrames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchFrames.SelectedIndexChanged
        If lvSearchFrames.SelectedItems.Count <> 0 Then
            With lvSearchFrames.SelectedItems(0)
                txtFrameCode.Text = .SubItems(1).Text
                txtFrameName.Text = .SubItems(2).Text
            End With
        End If
    End Sub

    Private Sub txtAvailableQty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAvailableQty.KeyPress
        ' Enter moves focus to the alert box. Enter is a control character, so the filter below
        ' lets it through. Only digits and control keys are accepted, so a minus sign or decimal
        ' point cannot be typed.
        If e.KeyChar = ChrW(Keys.Enter) Then txtAlertValue.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtAlertValue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlertValue.KeyPress
        ' Same digit filter as the quantity box, but Enter does not move focus from here.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

#Region " Validate_Entry"
    ''' <summary>
    ''' Only the length is tested, so a single space passes. Passing clears any error icon left by
    ''' an earlier failure.
    ''' </summary>
    Function Check_txtFrameCode() As Boolean
        If txtFrameCode.Text.Length > 0 Then
            err1.SetError(txtFrameCode, String.Empty)
            Return True
        Else
            err1.SetError(txtFrameCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtFrameName() As Boolean
        If txtFrameName.Text.Length > 0 Then
            err1.SetError(txtFrameName, String.Empty)
            Return True
        Else
            err1.SetError(txtFrameName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtAvailableQty() As Boolean
        If txtAvailableQty.Text.Length > 0 Then
            err1.SetError(txtAvailableQty, String.Empty)
            Return True
        Else
            err1.SetError(txtAvailableQty, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtAlertValue() As Boolean
        If txtAlertValue.Text.Length > 0 Then
            err1.SetError(txtAlertValue, String.Empty)
            Return True
        Else
            err1.SetError(txtAlertValue, "This field is required.")
            Return False
        End If
    End Function
    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first empty box. With both code and name empty, only the code shows
        ' an error, and later boxes keep whatever icon an earlier run left.
        Return Check_txtFrameCode() AndAlso Check_txtFrameName() AndAlso Check_txtAvailableQty() AndAlso Check_txtAlertValue()
    End Function
#End Region
End Class
