' Maintains lens stock rows per diopter in t_lens_dioptor_stock: the form lists existing rows, and
' lets the user add, edit and delete them. A second list looks lenses up by exact code or name and
' copies the chosen lens into the entry fields. The text of lbl_Mode acts as the form's state.
' Refresh_LV sets it to "Add", and picking a stock row sets it to "Edit / Delete"; Edit and Delete
' do nothing unless it reads "Edit / Delete". All database work goes through one shared
' connection, which each handler opens only when needed and closes afterwards.
Imports System.Data.SqlServerCe
Public Class frmLensStock
    ''' <summary>
    ''' The one connection used by every handler on this form and passed into every MCP_CE and clsLV
    ''' call. Handlers open it only while a command runs and close it again in Finally, so it is
    ''' normally closed between events.
    ''' </summary>
    Private Connnayan_hospital As New SqlCeConnection(MCP.cn)
  
    Private Sub frmLensStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tab order is set before SelectNextControl so that the initial focus move follows that
        ' order.
        Reset_Tab_Index()
        Me.SelectNextControl(Me, True, True, True, True)
        Refresh_LV()
        ' The save and UOM handlers cast each cmbUOM item to KeyValuePair(Of String, String) and
        ' pass CInt of its Key to Qty_Per_Unit. The items loaded here must therefore be such pairs
        ' with numeric keys.
        MCP_CE.Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbDioptor, "dioptor", "m_lens_diopter", "", Connnayan_hospital)
        ' An empty condition fills the lookup list with every lens, unfiltered.
        Search_Lens("")
    End Sub

 
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                ' No id is inserted, so the number shown in txtRecordID in Add mode is for display
                ' only. Edit and Delete use the id copied from a selected list row.
                Using cmd_Save As New SqlCeCommand
                    With cmd_Save
                        .CommandText = "Insert into t_lens_dioptor_stock(lens_code, lens_name, dioptor, uom,retail_quantity_per_unit, unit_stock_balance, retail_stock_balance, alert_value) Values (@lens_code, @lens_name, @dioptor, @uom,@retail_quantity_per_unit, @unit_stock_balance, @retail_stock_balance, @alert_value)"
                        .Connection = Connnayan_hospital
                        With .Parameters
                            .AddWithValue("@lens_code", txtLensCode.Text)
                            .AddWithValue("@lens_name", txtLensName.Text)
                            .AddWithValue("@dioptor", cmbDioptor.Text)
                            ' The selected UOM pair is split: Value is stored as uom, and the quantity
                            ' per unit of the Key (the unit's id) as retail_quantity_per_unit.
                            .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                            .AddWithValue("@retail_quantity_per_unit", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital))
                            .AddWithValue("@unit_stock_balance", txtStockBalUOM.Text)
                            .AddWithValue("@retail_stock_balance", txtStockBalRetail.Text)
                            .AddWithValue("@alert_value", txtAlertValue.Text)
                        End With
                        ' Opens only when closed, so a connection already left open elsewhere
                        ' is reused rather than opened twice.
                        If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                        .ExecuteNonQuery()

                        Connnayan_hospital.Close()
                        MsgBox("Record Save", MsgBoxStyle.OkOnly)
                        ' Clearing the fields and then calling Refresh_LV puts the form back in
                        ' Add mode with a freshly computed next id.
                        MCP.ClearAll(Me)
                        Refresh_LV()
                    End With
                End Using
            End If
        Catch ex As Exception
            ' Shows the short message followed by the full exception text, including the stack
            ' trace. Finally closes the connection on both the success path and the error path.
            MsgBox(ex.Message & ex.ToString)
        Finally
            Connnayan_hospital.Close()
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Updating requires a row to have been picked from lvLensStockList first. In Add mode
            ' a click on Edit is silently ignored.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Using cmd_update As New SqlCeCommand
                        With cmd_update
                            .CommandText = "UPDATE t_lens_dioptor_stock " & _
                        " SET " & " lens_code= @lens_code, lens_name= @lens_name, dioptor= @dioptor, uom= @uom, retail_quantity_per_unit= @retail_quantity_per_unit, unit_stock_balance= @unit_stock_balance, retail_stock_balance= @retail_stock_balance, alert_value= @alert_value" & _
                        " where  id = @id"
                            .Connection = Connnayan_hospital
                            With .Parameters
                                .AddWithValue("@lens_code", txtLensCode.Text)
                                .AddWithValue("@lens_name", txtLensName.Text)
                                .AddWithValue("@dioptor", cmbDioptor.Text)
                                .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                                .AddWithValue("@retail_quantity_per_unit", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital))
                                .AddWithValue("@unit_stock_balance", txtStockBalUOM.Text)
                                .AddWithValue("@retail_stock_balance", txtStockBalRetail.Text)
                                .AddWithValue("@alert_value", txtAlertValue.Text)
                                ' The id comes from column 0 of the selected stock row, which sets
                                ' it in lvLensStockList_SelectedIndexChanged.
                                .AddWithValue("@id", txtRecordID.Text)
                            End With
                            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                            .ExecuteNonQuery()
                            Connnayan_hospital.Close()

                            MsgBox("Record updated successfully.", MsgBoxStyle.OkOnly)
                            MCP.ClearAll(Me)
                            Refresh_LV()
                        End With
                    End Using
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        Finally
            Connnayan_hospital.Close()
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Entry() = True Then
                ' Val reads the leading number of the id text and CLng makes it whole. For example
                ' "007" becomes 7, which is concatenated into the statement as a bare number.
                MCP_CE.ExcuteQuery("delete from t_lens_dioptor_stock where id = " & CLng(Val(txtRecordID.Text)), Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If

        End If
    End Sub
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Shows the next id padded to three digits; for example, if GetMaxIDPlus1 returns 7, the
        ' box shows "007".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_lens_dioptor_stock", Connnayan_hospital, Nothing), "000")
        clsLV.t_lens_dioptor_stock("", lvLensStockList, Connnayan_hospital)
    End Sub

    Private Sub lvLensStockList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLensStockList.SelectedIndexChanged
        If lvLensStockList.SelectedItems.Count <> 0 Then
            With lvLensStockList.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                txtRecordID.Text = .SubItems(0).Text
                txtLensCode.Text = .SubItems(1).Text
                txtLensName.Text = .SubItems(2).Text
                cmbDioptor.Text = .SubItems(3).Text
                ' Column 5 is not copied to any field, because retail_quantity_per_unit is
                ' recomputed from the chosen UOM on every save.
                cmbUOM.Text = .SubItems(4).Text
                ' Setting this text fires txtStockBalUOM_TextChanged, which recomputes the retail
                ' balance. The next line then overwrites that result with the stored retail
                ' balance, so this order must be kept.
                txtStockBalUOM.Text = .SubItems(6).Text
                txtStockBalRetail.Text = .SubItems(7).Text
                txtAlertValue.Text = .SubItems(8).Text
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
        Me.Close()
    End Sub

    Private Sub txtSearchLensbyCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchLensbyCode.TextChanged
        ' Apostrophes are doubled so that a code like O'1 becomes 'O''1' inside the SQL literal.
        ' The filter uses equality, so only exact, whole matches are listed; emptying the box
        ' restores the full list.
        If txtSearchLensbyCode.Text.Length = 0 Then Search_Lens("") Else Search_Lens(" where a.lens_code  = '" & Replace(txtSearchLensbyCode.Text, "'", "''") & "'")
    End Sub
    Private Sub txtSearchLensByName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchLensByName.TextChanged
        If txtSearchLensByName.Text.Length = 0 Then Search_Lens("") Else Search_Lens(" where a.lens_name  = '" & Replace(txtSearchLensByName.Text, "'", "''") & "'")
    End Sub
    ''' <summary>
    ''' Condition is appended to the lens query that STRSQL.m_lens builds. Callers pass either "" or
    ''' a complete where clause that uses the alias a.
    ''' </summary>
    Sub Search_Lens(ByVal Condition As String)
        MCP_CE.Fill_ListView(STRSQL.m_lens(Condition), "Record ID", lvSearchLens, Connnayan_hospital)
        With lvSearchLens
            .Columns(0).Width = 100
            .Columns(1).Width = 100
            .Columns(2).Width = 150
        End With
    End Sub

    ''' <summary>
    ''' Enter moves focus through the fields in the same order Reset_Tab_Index sets, ending at
    ''' txtAlertValue.
    ''' </summary>
    Private Sub txtLensCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensCode.KeyPress
         If e.KeyChar = ChrW(Keys.Enter) Then txtLensName.Focus()
    End Sub

    Private Sub txtLensName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbDioptor.Focus()
    End Sub

    Private Sub cmbDioptor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDioptor.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbUOM.Focus()
    End Sub

    Private Sub cmbUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
         If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalUOM.Focus()
    End Sub

    Private Sub txtStockBalUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalRetail.Focus()

        ' Only digits and control keys such as Backspace and Enter get through. A key like '.' or
        ' '-' is swallowed, so typed balances are whole and non-negative. Enter is a control key,
        ' so it still moves focus above.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStockBalRetail_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalRetail.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtAlertValue.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The last field in the entry order, so Enter here does not move focus; it only filters out
    ''' keys that are not digits.
    ''' </summary>
    Private Sub txtAlertValue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlertValue.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
#Region " Validate_Entry"
    ''' <summary>
    ''' Numbers the seven entry fields 1 to 7 so that Tab and the initial SelectNextControl visit
    ''' them in entry order.
    ''' </summary>
    Sub Reset_Tab_Index()
        txtLensCode.TabIndex = 1
        txtLensName.TabIndex = 2
        cmbDioptor.TabIndex = 3
        cmbUOM.TabIndex = 4
        txtStockBalUOM.TabIndex = 5
        txtStockBalRetail.TabIndex = 6
        txtAlertValue.TabIndex = 7
      
    End Sub
    ''' <summary>
    ''' Each Check_ function below sets an error icon on its control when the text is empty and
    ''' clears the icon once the text is present.
    ''' </summary>
    Function Check_txtLensCode() As Boolean
        If txtLensCode.Text.Length > 0 Then
            err1.SetError(txtLensCode, String.Empty)
            Return True
        Else
            err1.SetError(txtLensCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtLensName() As Boolean
        If txtLensName.Text.Length > 0 Then
            err1.SetError(txtLensName, String.Empty)
            Return True
        Else
            err1.SetError(txtLensName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbDioptor() As Boolean
        If cmbDioptor.Text.Length > 0 Then
            err1.SetError(cmbDioptor, String.Empty)
            Return True
        Else
            err1.SetError(cmbDioptor, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbUOM() As Boolean
        If cmbUOM.Text.Length > 0 Then
            err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtStockBalUOM() As Boolean
        If txtStockBalUOM.Text.Length > 0 Then
            err1.SetError(txtStockBalUOM, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalUOM, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtStockBalRetail() As Boolean
        If txtStockBalRetail.Text.Length > 0 Then
            err1.SetError(txtStockBalRetail, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalRetail, "This field is required.")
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
    ''' <summary>
    ''' AndAlso stops at the first empty field, so only that field gets an error icon. Fields after
    ''' it keep whatever icon they had from an earlier check.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If (Check_txtLensCode() AndAlso _
           Check_txtLensName() AndAlso _
           Check_cmbDioptor() AndAlso _
           Check_cmbUOM() AndAlso _
            Check_txtStockBalUOM() AndAlso _
           Check_txtStockBalRetail() AndAlso _
         Check_txtAlertValue()) = True Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

    ''' <summary>
    ''' Only the lens code and name are copied, and lbl_Mode is left unchanged. Picking a lens while
    ''' in Add mode and pressing Add therefore creates a new stock row for that lens.
    ''' </summary>
    Private Sub lvSearchLens_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchLens.SelectedIndexChanged
        If lvSearchLens.SelectedItems.Count <> 0 Then
            With lvSearchLens.SelectedItems(0)
                txtLensCode.Text = .SubItems(1).Text
                txtLensName.Text = .SubItems(2).Text

            End With
        End If
    End Sub

    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' Index 0 and no selection (-1) both blank the details box. Only entries from index 1
        ' onwards show their retail quantity per unit.
        If cmbUOM.SelectedIndex > 0 Then
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
        Else
            txtUOM_Details.Text = ""
        End If
    End Sub

    Private Sub txtStockBalUOM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStockBalUOM.TextChanged
        ' Emptying the unit balance leaves the retail balance as it was. Clearing the form
        ' therefore does not trigger a recalculation.
        If txtStockBalUOM.Text.Length > 0 Then
            ' Typing a unit balance overwrites the retail balance with unit balance × retail
            ' quantity per unit; for example 5 units of a unit holding 10 gives 50. Val reads only
            ' the leading number of the string.
            txtStockBalRetail.Text = Val(txtStockBalUOM.Text) * MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
        End If

    End Sub
End Class
