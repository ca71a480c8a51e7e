''' <summary>
''' Keeps batch rows of the t_drugs table through one Windows form. Users pick or search a drug and
''' fill in the batch fields; the Add, Edit and Delete buttons then write through the shared
''' connection field, and Refresh_LV reloads lvDrugsList and puts the form back in Add mode. The
''' text of lbl_Mode is the form's state: picking a row in lvDrugsList sets it to "Edit / Delete",
''' which Edit and Delete both require, and Refresh_LV sets it back to "Add". Saving first runs
''' Validate_Entry, a short-circuit chain of Check_ functions that each set or clear an err1 message
''' on one control. The quantity per unit is looked up from the selected unit's key; it fills the
''' retail stock box and is stored as retail_quantity_per_unit.
''' </summary>
Public Class frmDrugsBatch
    ''' <summary>
    ''' Every database call in the form uses this one connection: the Add and Edit handlers open it
    ''' only when it is closed and close it after executing, and each MCP_CE and clsLV helper
    ''' receives it as an argument.
    ''' </summary>
    Dim Connnayan_hospital As New SqlServerCe.SqlCeConnection(MCP.cn)

#Region "Button Section"
    Private Sub btn_Add_Click(sender As System.Object, e As System.EventArgs) Handles btn_Add.Click
        Dim cmd As SqlServerCe.SqlCeCommand
        Try
            If Validate_Entry() Then
                ' The selected unit item is read as a key/value pair, and its key, converted with
                ' CInt, is the argument for the lookup, so retail_quantity_per_unit follows the
                ' chosen item rather than the typed combo text.
                Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
                Dim qpu As Integer = MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)

                cmd = New SqlServerCe.SqlCeCommand
                With cmd
                    ' Expiry is stored three ways: as the picker's text and as separate month and
                    ' year strings, so an expiry in March gives exp_month "03" with the four-digit
                    ' year.
                    .CommandText = "Insert into t_drugs (drug_code, drug_name, batch_no, manufacturer, uom,retail_quantity_per_unit, unit_stock_balance, retail_stock_balance,  alert_value, mfg_date, exp_date, exp_month, exp_year) Values (@drug_code, @drug_name, @batch_no, @manufacturer, @uom,@retail_quantity_per_unit, @unit_stock_balance, @retail_stock_balance,  @alert_value, @mfg_date, @exp_date, @exp_month, @exp_year)"
                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@drug_code", txtDrugCode.Text)
                        .AddWithValue("@drug_name", txtDrugName.Text)
                        .AddWithValue("@batch_no", txtBatchNo.Text)
                        .AddWithValue("@manufacturer", cmbManufacturer.Text)
                        .AddWithValue("@uom", cmbUOM.Text)
                        .AddWithValue("@retail_quantity_per_unit", qpu)
                        ' Stock and alert values go in as text; the KeyPress handlers limit typing
                        ' in these boxes to digits, and txtStockBalRetail is normally filled from
                        ' units times qpu.
                        .AddWithValue("@unit_stock_balance", txtStockBalUOM.Text)
                        .AddWithValue("@retail_stock_balance", txtStockBalRetail.Text)
                        .AddWithValue("@alert_value", txtAlertValue.Text)
                        ' The picker's Text is its displayed string, so mfg_date and exp_date take
                        ' the control's display format, while month and year come from Value.
                        .AddWithValue("@mfg_date", dtpMFGDate.Text)
                        .AddWithValue("@exp_date", dtpExpDate.Text)
                        .AddWithValue("@exp_month", dtpExpDate.Value.ToString("MM"))
                        .AddWithValue("@exp_year", dtpExpDate.Value.ToString("yyyy"))
                    End With
                End With
                ' The State check avoids calling Open on a connection that is already open, which
                ' would throw; the connection is closed right after the insert.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Refresh_LV runs last, so its Add mode and next-ID value are set after the
                ' clearing.
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Delete_Click(sender As System.Object, e As System.EventArgs) Handles btn_Delete.Click
        ' Delete acts only in Edit / Delete mode, after a row of lvDrugsList was picked; in Add
        ' mode the click does nothing. Val turns a blank or non-numeric record box into 0.
        If lbl_Mode.Text = "Edit / Delete" Then
            MCP_CE.ExcuteQuery("delete from t_drugs where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to Add mode, shows the next id and reloads lvDrugsList with an empty filter.
    ''' Format with "000" pads to three digits: 7 shows as "007", while 1234 stays "1234"; Val later
    ''' reads "007" back as 7.
    ''' </summary>
    Public Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_drugs", Connnayan_hospital, Nothing), "000")
        clsLV.Drugs_List("", lvDrugsList, Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Copies the chosen row into the fields by column position, so these indexes depend on the
    ''' column order that clsLV.Drugs_List produces; column 6 goes to no control.
    ''' </summary>
    Private Sub lvDrugsList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvDrugsList.SelectedIndexChanged
        If lvDrugsList.SelectedItems.Count = 0 Then Exit Sub
        Dim LV As ListViewItem = lvDrugsList.SelectedItems(0)
        With LV
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = .SubItems(0).Text
            txtDrugCode.Text = .SubItems(1).Text
            txtDrugName.Text = .SubItems(2).Text
            txtBatchNo.Text = .SubItems(3).Text
            cmbManufacturer.Text = .SubItems(4).Text
            ' Setting cmbUOM.Text can fire cmbUOM_SelectedIndexChanged, which refreshes
            ' txtUOM_Details.
            cmbUOM.Text = .SubItems(5).Text
            ' This assignment fires txtStockBalUOM_TextChanged, which recomputes the retail box
            ' from units times qpu; the next line then overwrites it with the stored retail
            ' balance, so the stored value wins only because it is set second.
            txtStockBalUOM.Text = .SubItems(7).Text
            txtStockBalRetail.Text = .SubItems(8).Text
            txtAlertValue.Text = .SubItems(9).Text
            dtpMFGDate.Text = .SubItems(10).Text
            dtpExpDate.Text = .SubItems(11).Text
        End With
    End Sub
    Private Sub btn_Edit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Edit.Click
        Dim cmd As SqlServerCe.SqlCeCommand
        Try
            ' AndAlso calls Validate_Entry only in Edit / Delete mode, so outside that mode no
            ' err1 messages are set.
            If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() Then
                Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
                Dim qpu As Integer = MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)

                cmd = New SqlServerCe.SqlCeCommand
                With cmd
                    ' Same columns as the insert, with the row picked by id; if no row has that
                    ' id, ExecuteNonQuery changes nothing and the success message still shows.
                    .CommandText = "UPDATE t_drugs  SET  drug_code=  @drug_code,drug_name=  @drug_name,batch_no=  @batch_no,manufacturer=  @manufacturer,uom=  @uom,retail_quantity_per_unit= @retail_quantity_per_unit,unit_stock_balance=  @unit_stock_balance,retail_stock_balance=  @retail_stock_balance,alert_value=  @alert_value,mfg_date=  @mfg_date,exp_date=  @exp_date,exp_month=  @exp_month,exp_year=  @exp_year where id = @id"
                    .Connection = Connnayan_hospital

                    With .Parameters
                        .AddWithValue("@drug_code", txtDrugCode.Text)
                        .AddWithValue("@drug_name", txtDrugName.Text)
                        .AddWithValue("@batch_no", txtBatchNo.Text)
                        .AddWithValue("@manufacturer", cmbManufacturer.Text)
                        .AddWithValue("@uom", cmbUOM.Text)
                        .AddWithValue("@retail_quantity_per_unit", qpu)
                        .AddWithValue("@unit_stock_balance", txtStockBalUOM.Text)
                        .AddWithValue("@retail_stock_balance", txtStockBalRetail.Text)
                        .AddWithValue("@alert_value", txtAlertValue.Text)
                        .AddWithValue("@mfg_date", dtpMFGDate.Text)
                        .AddWithValue("@exp_date", dtpExpDate.Text)
                        .AddWithValue("@exp_month", dtpExpDate.Value.ToString("MM"))
                        .AddWithValue("@exp_year", dtpExpDate.Value.ToString("yyyy"))
                        ' Val returns a Double, so "007" gives 7 for the id.
                        .AddWithValue("@id", Val(txtRecordID.Text))
                    End With
                End With


                ' The same open-if-closed and close-after pattern as the insert.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()


                MsgBox("Record updated successfully.")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub frmDrugsBatch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' These combos are filled before Refresh_LV; the other handlers read
            ' cmbUOM.SelectedItem as a key/value pair, so the unit items come from this call.
            MCP_CE.Fill_Combo(Me.cmbManufacturer, "company_code", "company_name", "m_manufacturer_company", "", Connnayan_hospital)
            MCP_CE.Fill_Combo(Me.cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
            Refresh_LV()
        Catch ex As Exception : MsgBox(ex.Message & ex.ToString) : End Try
    End Sub
    ''' <summary>
    ''' Returns the string unchanged when it has any characters and DBNull.Value when it is empty,
    ''' so a blank field can become a database null; a Nothing argument throws on Length.
    ''' </summary>
    Function IsNull(Str As String) As Object
        If Str.Length > 0 Then Return (Str) Else Return (DBNull.Value)
    End Function
    Private Sub cmbAlphabet_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged

        ' Fills the search list with m_druglists rows whose alphabet equals the chosen combo text,
        ' passing "Record ID" to Fill_ListView.
        MCP_CE.Fill_ListView(STRSQL.m_druglists(" where alphabet = '" & Me.cmbAlphabet.Text & "'"), "Record ID", lvSearchDrugsList, Connnayan_hospital)
    End Sub
    Private Sub txtSearchDrugCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearchDrugCode.TextChanged
        ' Doubling single quotes keeps the typed code inside the string literal: a'b becomes
        ' 'a''b'. Each keystroke reruns an exact-match query on the search list and on
        ' lvDrugsList, so an empty box matches only empty codes.
        MCP_CE.Fill_ListView(STRSQL.m_druglists(" where a.drug_code = '" & Replace(Me.txtSearchDrugCode.Text, "'", "''") & "'"), "Record ID", lvSearchDrugsList, Connnayan_hospital)
        clsLV.Drugs_List(" where a.drug_code = '" & Replace(Me.txtSearchDrugCode.Text, "'", "''") & "'", lvDrugsList, Connnayan_hospital)
    End Sub
    Private Sub txtSearchDrugName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearchDrugName.TextChanged

        ' The % on both sides makes this a substring match; an empty box gives '%%', which matches
        ' every non-null name. Only the search list is filtered here, not lvDrugsList.
        MCP_CE.Fill_ListView(STRSQL.m_druglists(" where a.drug_name Like '%" & Replace(Me.txtSearchDrugName.Text, "'", "''") & "%'"), "Record ID", lvSearchDrugsList, Connnayan_hospital)
    End Sub
    Private Sub lvSearchDrugsList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvSearchDrugsList.SelectedIndexChanged
        If lvSearchDrugsList.SelectedItems.Count = 0 Then Exit Sub
        Dim LV As ListViewItem = lvSearchDrugsList.SelectedItems(0)
        With LV
            ' Columns 3 and 4 hold code and name: every query that fills lvSearchDrugsList reads
            ' m_druglists.
            txtDrugCode.Text = .SubItems(3).Text
            txtDrugName.Text = .SubItems(4).Text
            ' The quote-doubled code reloads lvDrugsList with that drug's existing batches, and
            ' the record box gets the next id; lbl_Mode is left as it was.
            clsLV.Drugs_List(" where a.drug_code = '" & Replace(.SubItems(3).Text, "'", "''") & "'", lvDrugsList, Connnayan_hospital)
            txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_drugs", Connnayan_hospital, Nothing), "000")
        End With
    End Sub
    Private Sub cmbUOM_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' The item at index 0 is handled like no selection, and the detail text is cleared.
        If cmbUOM.SelectedIndex > 0 Then
            Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
            Dim qpu As Integer = MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)
            txtUOM_Details.Text = "Retail Quantity / Unit = " & qpu
        Else
            txtUOM_Details.Text = ""
        End If
    End Sub
    Private Sub btn_Refresh_Click(sender As System.Object, e As System.EventArgs) Handles btn_Refresh.Click
        Refresh_LV()
    End Sub
    Private Sub btn_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
#End Region
    ''' <summary>
    ''' Each change recomputes retail = Val(units) × qpu, so 5 units with qpu 10 give "50"; Val
    ''' stops at the first non-numeric character. An empty box leaves the retail value as it was.
    ''' </summary>
    Private Sub txtStockBalUOM_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStockBalUOM.TextChanged
        If txtStockBalUOM.Text.Length > 0 Then
            Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
            Dim qpu As Integer = MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)
            txtStockBalRetail.Text = Val(txtStockBalUOM.Text) * qpu
        End If
    End Sub
#Region "SHIFT CONTROL"
    Private Sub txtDrugCode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtDrugName.Focus()
    End Sub
    Private Sub txtDrugName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtBatchNo.Focus()
    End Sub
    Private Sub txtBatchNo_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbManufacturer.Focus()
    End Sub
    Private Sub cmbManufacturer_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbManufacturer.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbUOM.Focus()
    End Sub
    Private Sub cmbUOM_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalUOM.Focus()
    End Sub
    Private Sub txtStockBalUOM_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalUOM.KeyPress
        ' Enter moves focus first; Enter counts as a control character, so the filter below lets
        ' it through. Only digits pass, so a decimal point or minus sign is dropped.
        If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalRetail.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtStockBalRetail_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalRetail.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtAlertValue.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtAlertValue_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlertValue.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then dtpMFGDate.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub dtpMFGDate_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dtpMFGDate.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then dtpExpDate.Focus()
    End Sub
#End Region

#Region ""
    ''' <summary>
    ''' Each Check_ function passes when the control's text has any characters, spaces included, and
    ''' clears the err1 message; otherwise it sets the required-field message and fails.
    ''' </summary>
    Public Function Check_txtDrugCode() As Boolean
        Dim intlen As Integer
        intlen = Me.txtDrugCode.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtDrugCode, String.Empty)
            Return True
        Else
            err1.SetError(txtDrugCode, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtDrugName() As Boolean
        Dim intlen As Integer
        intlen = Me.txtDrugName.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtDrugName, String.Empty)
            Return True
        Else
            err1.SetError(txtDrugName, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtBatchNo() As Boolean
        Dim intlen As Integer
        intlen = Me.txtBatchNo.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtBatchNo, String.Empty)
            Return True
        Else
            err1.SetError(txtBatchNo, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_cmbManufacturer() As Boolean
        Dim intlen As Integer
        intlen = Me.cmbManufacturer.Text.Length
        If (intlen > 0) Then
            err1.SetError(cmbManufacturer, String.Empty)
            Return True
        Else
            err1.SetError(cmbManufacturer, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_cmbUOM() As Boolean
        Dim intlen As Integer
        intlen = Me.cmbUOM.Text.Length
        If (intlen > 0) Then
            err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtStockBalUOM() As Boolean
        Dim intlen As Integer
        intlen = Me.txtStockBalUOM.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtStockBalUOM, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalUOM, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtStockBalRetail() As Boolean
        Dim intlen As Integer
        intlen = Me.txtStockBalRetail.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtStockBalRetail, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalRetail, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtAlertValue() As Boolean
        Dim intlen As Integer
        intlen = Me.txtAlertValue.Text.Length
        If (intlen > 0) Then
            err1.SetError(txtAlertValue, String.Empty)
            Return True
        Else
            err1.SetError(txtAlertValue, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Compares the two pickers' display strings and rejects only equal ones; the order of the two
    ''' dates is not compared.
    ''' </summary>
    Public Function Check_dtpMFGDate() As Boolean
        Dim datemfg, dateExp As String

        datemfg = dtpMFGDate.Text
        dateExp = dtpExpDate.Text
        If datemfg = dateExp Then
            err1.SetError(dtpMFGDate, "Mfg. Date && Expiry Date can not be same")
            Return False
        Else
            err1.SetError(dtpMFGDate, String.Empty)
            Return True
        End If
    End Function
    Public Function Validate_Entry() As Boolean
        Dim bStatus As Boolean
        ' AndAlso stops at the first check that fails, so only that field gets a new err1 message,
        ' and later fields keep whatever message they last had; the date check runs only when
        ' every text check passes.
        If Check_txtDrugCode() _
        AndAlso Check_txtDrugName() _
        AndAlso Check_txtBatchNo() _
        AndAlso Check_cmbManufacturer() _
        AndAlso Check_cmbUOM() _
        AndAlso Check_txtStockBalUOM() _
        AndAlso Check_txtStockBalRetail() _
        AndAlso Check_txtAlertValue() _
       Then
            bStatus = Check_dtpMFGDate()
        Else
            Return False
        End If
        Return bStatus
    End Function
#End Region

End Class
