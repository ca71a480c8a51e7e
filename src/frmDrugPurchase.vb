' Records a drug purchase. The user finds a drug by code, name, unset price or package, and
' picking it fills the entry fields. Choosing a price category loads its rates, and the
' stock-after-purchase projection is recalculated. Add checks the entry fields, appends a row to
' lvPurchasedItems and adds its amount to a running grand total. Save loops over those rows: each
' one inserts a stock entry, raises the t_drugs balances and may add a price category, and then
' one purchase-register row is written under the same indent number. Every query and command
' shares the single connection field, and the insert methods read the purchased rows by sub-item
' index.
Imports System.Data.SqlServerCe
Public Class frmDrugPurchase
    ''' <summary>
    ''' The one connection used by every lookup and command on this form. Each insert method opens
    ''' it only if it is closed and closes it afterwards. Update_Drug_Stock opens it without closing
    ''' it, which is why every later command checks State before calling Open.
    ''' </summary>
    Dim Connnayan_hospital As New System.Data.SqlServerCe.SqlCeConnection(MCP.cn())
    Private Sub txtSearchDrugCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugCode.TextChanged
        ' Runs on every keystroke and matches the code exactly. Single quotes are doubled so the
        ' typed text stays inside the SQL literal, so O'Neil is sent as O''Neil.
        clsLV.Drugs_List(" where a.drug_code = '" & txtSearchDrugCode.Text.Replace("'", "''") & "'", lvSearchDrugsList, Connnayan_hospital)
    End Sub


    Private Sub txtSearchDrugName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugName.TextChanged
        ' The pattern has % on both sides, so it matches the typed text anywhere in the name. An
        ' empty box gives '%%', which matches every name that is not null.
        clsLV.Drugs_List(" where a.drug_name Like '%" & txtSearchDrugName.Text.Replace("'", "''") & "%'", lvSearchDrugsList, Connnayan_hospital)
    End Sub


    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal by doubling each quote, so a'b
    ''' becomes a''b. Nothing returns an empty string instead of failing on Replace.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        Try
            ' The package combo is reset and disabled on every choice, and only the package option
            ' turns it back on. Any other text matches neither case and leaves the drug list as it
            ' is. An exception is swallowed, so a failed fill also leaves the list unchanged.
            cmbPackages.Text = ""
            cmbPackages.Enabled = False
            Select Case cmbAlphabet.Text
                Case "Price Not Set"
                    clsLV.Drugs_List(" where a.price_updated is NULL", lvSearchDrugsList, Connnayan_hospital)
                Case "Drugs Used with Package"
                    ' The package items are key/value pairs, and cmbPackages_SelectedIndexChanged
                    ' casts them back to KeyValuePair to read the package code.
                    Fill_Combo(cmbPackages, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
                    cmbPackages.Enabled = True
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbPackages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackages.SelectedIndexChanged
        ' An empty package text, such as after the reset in cmbAlphabet_SelectedIndexChanged,
        ' skips the lookup.
        If cmbPackages.Text.Length > 0 Then
            Dim dt As DataTable = New DataTable
            Select Case CType(cmbPackages.SelectedItem, KeyValuePair(Of String, String)).Key
                ' An item keyed "-1" leaves the drug list unchanged.
                Case "-1"
                Case Else
                    dt = GetDataTable(STRSQL.t_drugs_with_packages(" where package_code = '" & SqlText(CType(cmbPackages.SelectedItem, KeyValuePair(Of String, String)).Key) & "'"), Connnayan_hospital)
                    Dim sb As New System.Text.StringBuilder
                    ' Builds a comma-separated list of quoted drug codes, with no comma after the
                    ' last row. For example, rows D10 and D22 give 'D10','D22'.
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Select Case i
                            Case dt.Rows.Count - 1
                                sb.Append("'" & SqlText(Convert.ToString(dt.Rows(i)("Drug Code"))) & "'")
                            Case Else
                                sb.Append("'" & SqlText(Convert.ToString(dt.Rows(i)("Drug Code"))) & "'" & ",")
                        End Select
                    Next
                    ' With no rows the builder is empty, so an empty IN () is never sent. The
                    ' length test also skips a single code of three characters or fewer: 'ABC' is
                    ' five characters and is skipped, while 'ABCD' is six and runs.
                    If sb.ToString.Length > 5 Then clsLV.Drugs_List(" where a.drug_code  IN (" & sb.ToString & ")", lvSearchDrugsList, Connnayan_hospital)
            End Select
        End If
    End Sub

    Private Sub lvSearchDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchDrugsList.SelectedIndexChanged
        If lvSearchDrugsList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' The sub-item indexes follow the search list's columns: 1 code, 2 name, 3 batch, 4
        ' manufacturer, 5 UOM, 6 default retail quantity per unit, 7 unit stock, 8 retail stock.
        ' Batch and manufacturer sit in the opposite order from lvPurchasedItems.
        Dim lvSuppliers As ListViewItem = lvSearchDrugsList.SelectedItems(0)
        txtDefRetailQtyPerUnit.Text = lvSuppliers.SubItems(6).Text
        ' Loads the batch numbers and price categories recorded for this drug code, so the user
        ' can pick another batch or category than the row shows.
        MCP_CE.Fill_Combo_Single_Item(cmbBatch_No, "batch_no", "t_drugs", " where drug_code = '" & SqlText(lvSuppliers.SubItems(1).Text) & "'", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_drugs_price", " where drug_code = '" & SqlText(lvSuppliers.SubItems(1).Text) & "'", Connnayan_hospital)

        txt_Drug_Code.Text = lvSuppliers.SubItems(1).Text
        txt_Drug_Name.Text = lvSuppliers.SubItems(2).Text
        cmbBatch_No.Text = lvSuppliers.SubItems(3).Text
        cmbManufacturer.Text = lvSuppliers.SubItems(4).Text
        cmbUOM.Text = lvSuppliers.SubItems(5).Text



        LK_A_Unit_Stock.Text = lvSuppliers.SubItems(7).Text
        LK_A_Retail_Stock.Text = lvSuppliers.SubItems(8).Text

        ' Selecting the last category, when the index changes, runs
        ' cmbPriceCat_SelectedIndexChanged. That loads the four rates and calls Refresh_Stock_Bal.
        If cmbPriceCat.Items.Count > 0 Then
            cmbPriceCat.SelectedIndex = cmbPriceCat.Items.Count - 1
        End If
        ' These are cleared after the price-category handler has already filled them. The
        ' projection therefore shows only once a purchase quantity is typed.
        LK_New_Unit_Stock.Text = ""
        LK_New_Retail_Stock.Text = ""
        lvSuppliers = Nothing
    End Sub


    Private Sub frmDrugPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fill_Combo(cmbManufacturer, "company_code", "company_name", "m_manufacturer_company", "", Connnayan_hospital)
        Fill_Combo(cmbSupplier, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        lvPurchasedItems_columns()
        ' The record id and indent number come from two separate calls to the same lookup on
        ' t_purchase_register. Format pads a numeric id to three digits, so 7 gives I007 while
        ' 1234 stays I1234.
        txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital)
        txtIndent_No.Text = "I" & Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital), "000")
        ' The register is filtered by comparing dates as text. Style 106 gives two-digit day,
        ' abbreviated month, four-digit year, matching "dd MMM yyyy" in the invariant culture,
        ' whose month abbreviations are those of style 106.
        clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtp_Indent_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)
    End Sub

    Private Sub cmbPriceCat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPriceCat.SelectedIndexChanged
        ' The boxes are emptied first, so a category with no matching row, such as an empty combo
        ' where Val gives 0, leaves no prices from the previous drug.
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtRatePerPcs.Text = ""
        txtMRPPerPcs.Text = ""
        Dim dt As DataTable = New DataTable
        ' Val takes the leading number of the combo text. It is formatted with the invariant
        ' culture, so any decimal separator reaches SQL as a dot.
        dt = GetDataTable("Select * from t_drugs_price where drug_code = '" & SqlText(txt_Drug_Code.Text) & "' and price_cat = " & Val(cmbPriceCat.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Dim i As Integer = 0
            ' Only the first matching row is read.
            txtRatePerUnit.Text = dt.Rows(i)("cost_per_unit")
            txtMRPPerUnit.Text = dt.Rows(i)("mrp_per_unit")
            txtRatePerPcs.Text = dt.Rows(i)("cost_per_pcs")
            txtMRPPerPcs.Text = dt.Rows(i)("mrp_per_pcs")
        End If
        ' Recalculates the amount with the newly loaded rate per unit.
        Refresh_Stock_Bal()
    End Sub

    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' The item key is the unit's id, as loaded in frmDrugPurchase_Load. Index 0 is treated
        ' as no UOM chosen.
        If cmbUOM.SelectedIndex > 0 Then
            ' Qty_Per_Unit is looked up by the unit's id, and the same lookup feeds
            ' Refresh_Stock_Bal and Add_Item_To_List.
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
        Else
            txtUOM_Details.Text = ""
        End If

    End Sub

    Private Sub txtUnitPurchased_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnitPurchased.TextChanged
        Refresh_Stock_Bal()
    End Sub

    ''' <summary>
    ''' Projects stock after the purchase. New retail stock is the current retail stock plus units
    ''' purchased times the chosen UOM's retail quantity, and new unit stock is that total divided
    ''' by the drug's default retail quantity per unit. For example, retail 50 plus 3 units of 10
    ''' gives 80, and 80 / 10 gives 8 units; at a rate of 25 the amount is 75. Any exception leaves
    ''' the labels and amount as they were.
    ''' </summary>
    Sub Refresh_Stock_Bal()
        Try
            Dim curr_uom_quantity As Integer = MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
            ' Val reads the leading number and gives 0 for an empty box. The results are stored as
            ' Integer, so fractional values are rounded on assignment.
            Dim retail_stock_qty_per_unit As Integer = Val(txtDefRetailQtyPerUnit.Text)
            Dim new_retail_stock As Integer
            new_retail_stock = Val(LK_A_Retail_Stock.Text) + (Val(txtUnitPurchased.Text) * curr_uom_quantity)
            LK_New_Unit_Stock.Text = Math.Round((new_retail_stock / retail_stock_qty_per_unit), 2)
            LK_New_Retail_Stock.Text = new_retail_stock
            txtAmount.Text = Val(txtRatePerUnit.Text) * Val(txtUnitPurchased.Text)

        Catch ex As Exception
        End Try
    End Sub
#Region "Validation - txtRecordID"
    ''' <summary>
    ''' The column order fixes the sub-item indexes that saving relies on: 0 serial, 1 code, 2 name,
    ''' 3 manufacturer, 4 batch, 5 UOM, 6 quantity per unit, 7 rate, 8 MRP, 9 quantity purchased, 10
    ''' total, 11 rate and 12 MRP per piece. This is called only at load; a second call would add the
    ''' columns again.
    ''' </summary>
    Sub lvPurchasedItems_columns()
        lvPurchasedItems.View = View.Details
        lvPurchasedItems.GridLines = True
        lvPurchasedItems.FullRowSelect = True
        lvPurchasedItems.Columns.Add("Serial", 40)
        lvPurchasedItems.Columns.Add("Drug Code", 100)
        lvPurchasedItems.Columns.Add("Drug Name", 100)
        lvPurchasedItems.Columns.Add("Manufacturer", 100)
        lvPurchasedItems.Columns.Add("Batch No", 100)
        lvPurchasedItems.Columns.Add("UOM", 60)
        lvPurchasedItems.Columns.Add("Quantity/Unit", 80)
        lvPurchasedItems.Columns.Add("Rate Per Unit", 80)
        lvPurchasedItems.Columns.Add("MRP", 50)
        lvPurchasedItems.Columns.Add("Quantity Purchased", 100)
        lvPurchasedItems.Columns.Add("Total Amount", 100)
        lvPurchasedItems.Columns.Add("Rate Per Pcs", 80)
        lvPurchasedItems.Columns.Add("MRP Per Pcs", 80)
        lvPurchasedItems.Items.Clear()
    End Sub

    ''' <summary>
    ''' Pressing Enter walks focus through the entry fields in order, ending at btnAdd. Only digits
    ''' and control characters reach this box, and Enter is a control character, so it still passes
    ''' through.
    ''' </summary>
    Private Sub txtRecordID_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecordID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtIndent_No.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIndent_No_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIndent_No.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txt_Drug_Code.Focus()
        End If
    End Sub
    Private Sub txt_Drug_Code_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Drug_Code.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txt_Drug_Name.Focus()
        End If
    End Sub
    Private Sub txt_Drug_Name_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Drug_Name.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbManufacturer.Focus()
        End If
    End Sub
    Private Sub cmbManufacturer_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbManufacturer.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbSupplier.Focus()
        End If
    End Sub
    Private Sub cmbSupplier_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSupplier.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbBatch_No.Focus()
        End If
    End Sub
    Private Sub cmbBatch_No_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbBatch_No.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbUOM.Focus()
        End If
    End Sub
    Private Sub cmbUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRatePerUnit.Focus()
        End If
    End Sub
    Private Sub txtRatePerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRatePerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMRPPerUnit.Focus()
        End If
        ' Digits only, so rates are typed as whole numbers, although values loaded from
        ' t_drugs_price are placed in the box unfiltered.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtMRPPerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRPPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRatePerPcs.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtRatePerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRatePerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMRPPerPcs.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtMRPPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRPPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtUnitPurchased.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtUnitPurchased_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnitPurchased.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtAmount.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If

    End Sub
    Private Sub txtAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnAdd.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The Check_ functions below share this pattern, except Check_txtAmount. Empty text sets the
    ''' "required" icon on err1, and any text clears it by setting String.Empty. Only the length is
    ''' tested, so a single space passes.
    ''' </summary>
    Function Check_txtRecordID() As Boolean
        Dim errorlength As Integer = txtRecordID.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtRecordID, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtRecordID, "This field is required.")
            Return False
        End If
    End Function
#End Region
#Region "Validation - txtIndent_No"

    Function Check_txtIndent_No() As Boolean
        Dim errorlength As Integer = txtIndent_No.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtIndent_No, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtIndent_No, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txt_Drug_Code"
    Function Check_txt_Drug_Code() As Boolean
        Dim errorlength As Integer = txt_Drug_Code.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txt_Drug_Code, String.Empty)
            Return True
        Else

            Me.err1.SetError(txt_Drug_Code, "This field is required.")
            Return False
        End If

    End Function
#End Region
#Region "Validation - txtDrugName"
    Function Check_txt_Drug_Name() As Boolean
        Dim errorlength As Integer = txt_Drug_Name.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txt_Drug_Name, String.Empty)
            Return True
        Else

            Me.err1.SetError(txt_Drug_Name, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - cmbManufacturer"
    Function Check_cmbManufacturer() As Boolean
        Dim errorlength As Integer = cmbManufacturer.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(cmbManufacturer, String.Empty)
            Return True
        Else
            Me.err1.SetError(cmbManufacturer, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - cmbSupplier"
    Function Check_cmbSupplier() As Boolean
        Dim errorlength As Integer = cmbSupplier.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(cmbSupplier, String.Empty)
            Return True
        Else

            Me.err1.SetError(cmbSupplier, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - cmbBatch_No"
    Function Check_cmbBatch_No() As Boolean
        Dim errorlength As Integer = cmbBatch_No.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(cmbBatch_No, String.Empty)
            Return True
        Else

            Me.err1.SetError(cmbBatch_No, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - cmbUOM"
    Function Check_cmbUOM() As Boolean
        Dim errorlength As Integer = cmbUOM.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            Me.err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txtRatePerUnit"
    Function Check_txtRatePerUnit() As Boolean
        Dim errorlength As Integer = txtRatePerUnit.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtRatePerUnit, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtRatePerUnit, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txtMRPPerUnit"
    Function Check_txtMRPPerUnit() As Boolean
        Dim errorlength As Integer = txtMRPPerUnit.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtMRPPerUnit, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtMRPPerUnit, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txtRatePerPcs"
    Function Check_txtRatePerPcs() As Boolean
        Dim errorlength As Integer = txtRatePerPcs.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtRatePerPcs, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtRatePerPcs, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txtMRPPerPcs"
    Function Check_txtMRPPerPcs() As Boolean
        Dim errorlength As Integer = txtMRPPerPcs.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtMRPPerPcs, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtMRPPerPcs, "This field is required.")
            Return False
        End If
    End Function
#End Region
#Region "Validation - txtAmount"
    ''' <summary>
    ''' A filled amount passes only if the units-purchased box is also filled. Otherwise no Return
    ''' is reached and the function gives False, its default value.
    ''' </summary>
    Function Check_txtAmount() As Boolean
        Dim errorlength As Integer = txtAmount.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtAmount, String.Empty)
            If Check_txtUnitPurchased() = True Then
                Return True
            End If

        Else
            Me.err1.SetError(txtAmount, "This field is required.")
            Return False
        End If
    End Function
#End Region

#Region "Validation - txtUNIT PURCHAED"
    Function Check_txtUnitPurchased() As Boolean
        Dim errorlength As Integer = txtUnitPurchased.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtUnitPurchased, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtUnitPurchased, "This field is required.")
            Return False
        End If
    End Function
#End Region

    ''' <summary>
    ''' AndAlso stops at the first failing check, so only the first empty field shows an error icon.
    ''' Units purchased is checked only through Check_txtAmount. When any check fails, the function
    ''' ends without Return and gives False.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtRecordID() = True AndAlso
           Check_txtIndent_No() = True AndAlso
           Check_txt_Drug_Code() = True AndAlso
           Check_txt_Drug_Name() = True AndAlso
           Check_cmbManufacturer() = True AndAlso
           Check_cmbSupplier() = True AndAlso
           Check_cmbBatch_No() = True AndAlso
           Check_cmbUOM() = True AndAlso
           Check_txtRatePerUnit() = True AndAlso
           Check_txtMRPPerUnit() = True AndAlso
           Check_txtRatePerPcs() = True AndAlso
           Check_txtMRPPerPcs() = True Then
            If Check_txtAmount() = True Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If Validate_Entry() = True Then
            Add_Item_To_List()
        End If
    End Sub
    ''' <summary>
    ''' Builds a 13-entry row, indexes 0 to 12, in the column order laid out by
    ''' lvPurchasedItems_columns. The insert and update methods read it back by those indexes.
    ''' </summary>
    Sub Add_Item_To_List()
        Dim listitems(12) As String
        listitems(0) = ""
        listitems(1) = txt_Drug_Code.Text
        listitems(2) = txt_Drug_Name.Text
        ' Stores the selected item's Value, not the combo's text. Update_Drug_Stock and
        ' Update_Drugs_Price match t_drugs and t_drugs_price rows on this value.
        listitems(3) = CType(cmbManufacturer.SelectedItem, KeyValuePair(Of String, String)).Value
        listitems(4) = cmbBatch_No.Text
        listitems(5) = cmbUOM.Text
        ' The retail quantity of the chosen UOM, not the drug's default. Update_Drug_Stock
        ' multiplies the purchased quantity by it.
        listitems(6) = MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
        listitems(7) = txtRatePerUnit.Text
        listitems(8) = txtMRPPerUnit.Text
        listitems(9) = txtUnitPurchased.Text
        listitems(10) = txtAmount.Text
        listitems(11) = txtRatePerPcs.Text
        listitems(12) = txtMRPPerPcs.Text

        Dim lvItem As New ListViewItem(listitems)
        lvPurchasedItems.Items.Add(lvItem)
        ' A running sum in which an empty label counts as 0. For example, a first item of 150
        ' gives 150, and a next item of 75 gives 225. txtDue is not recalculated here.
        LK_Grand_Total.Text = Val(LK_Grand_Total.Text) + Val(txtAmount.Text)

        ' Clear keeps the supplier, record id, indent number and the per-piece rate and MRP. At
        ' save time, every row takes its supplier from cmbSupplier.
        Clear()
        For i As Integer = 0 To lvPurchasedItems.Items.Count - 1
            ' Serial numbers are rewritten 1 to n across all rows after each add. The stock-entry
            ' insert saves sub-item 0 as the row's serial.
            lvPurchasedItems.Items(i).SubItems(0).Text = i + 1
        Next

    End Sub
#Region "Final Validation LK_Grand_Total"
    ''' <summary>
    ''' Payment boxes accept digits only. Enter moves from amount paid or due to btnSave, and from
    ''' discount to due.
    ''' </summary>
    Private Sub txtAmountPaid_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmountPaid.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnSave.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDiscount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtDue.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDue.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnSave.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Function Check_LK_Grand_Total() As Boolean
        Dim errorlength As Integer = LK_Grand_Total.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(LK_Grand_Total, String.Empty)
            Return True
        Else
            Me.err1.SetError(LK_Grand_Total, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtAmountPaid() As Boolean
        Dim errorlength As Integer = txtAmountPaid.Text.Length
        If errorlength > 0 Then
            Me.err1.SetError(txtAmountPaid, String.Empty)
            Return True
        Else
            Me.err1.SetError(txtAmountPaid, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Both the grand total and the amount paid must be non-empty. If either is empty, no Return
    ''' runs and the result is False.
    ''' </summary>
    Function Validate_GrandTotal() As Boolean
        If Check_LK_Grand_Total() = True Then
            If Check_txtAmountPaid() = True Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
#End Region
    ''' <summary>
    ''' Resets the entry fields for the next item. The per-piece rate and MRP, supplier and default
    ''' retail quantity per unit are left as they are.
    ''' </summary>
    Sub Clear()
        txt_Drug_Code.Text = ""
        txt_Drug_Name.Text = ""
        cmbBatch_No.Text = ""
        cmbUOM.Text = ""
        cmbUOM.Text = ""
        cmbManufacturer.Text = ""
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtUnitPurchased.Text = ""
        txtAmount.Text = ""
        cmbPriceCat.Text = ""
        LK_A_Retail_Stock.Text = ""
        LK_A_Unit_Stock.Text = ""

        LK_New_Unit_Stock.Text = ""
        LK_New_Retail_Stock.Text = ""
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save_Data()
    End Sub
    Sub Save_Data()
        ' Every listed row is inserted before the single register row. Each row's insert has its
        ' own error handling, so a failed row shows its message while the loop, the register
        ' insert and the "Record Save" message still go ahead.
        If Validate_GrandTotal() = True Then
            For i As Integer = 0 To lvPurchasedItems.Items.Count - 1
                Insert_into_t_drugstock_entry(i)
            Next
            Insert_t_purchase_register()
            ' Clear and ClearAll are not shown clearing error icons, so the drug-code icon is
            ' removed here directly.
            Me.err1.SetError(txt_Drug_Code, String.Empty)

            MsgBox("Record Save")
            ClearAll(Me)
            lvPurchasedItems.Items.Clear()
            ' The id and indent number are recomputed from the register just written, and the
            ' register list is reloaded for the chosen purchase date.
            txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital)
            clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106)  = '" & dtp_Indent_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)
            txtIndent_No.Text = "I" & Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital), "000")
        End If
    End Sub
    ''' <summary>
    ''' Writes the purchase header with parameters. Text values such as the grand total and amount
    ''' paid are passed as strings, while discount and due go through Val, so an empty box becomes
    ''' 0.
    ''' </summary>
    Sub Insert_t_purchase_register()
        Try
            Dim cmdInsert As New SqlCeCommand
            cmdInsert.CommandText = "Insert into t_purchase_register(purchase_date, supplier_id, supplier_name, serial, indent_no, item_type, item_purchased, purchase_value, amount_paid, discount, due) " & _
                     "Values (@purchase_date, @supplier_id, @supplier_name, @serial, @indent_no, @item_type, @item_purchased, @purchase_value, @amount_paid, @discount, @due)"
            cmdInsert.Connection = Connnayan_hospital
            With cmdInsert.Parameters
                .AddWithValue("@purchase_date", dtp_Indent_Date.Value)
                .AddWithValue("@supplier_id", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key)
                .AddWithValue("@supplier_name", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Value)
                ' The serial is the number of register rows on the same date for the same supplier
                ' plus one, counted before this row is inserted. Two earlier purchases from that
                ' supplier that day give 3.
                .AddWithValue("@serial", GetCountPlus1("t_purchase_register", " where CONVERT(nvarchar(15), purchase_date, 106) = '" & dtp_Indent_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' And supplier_id = '" & SqlText(CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key) & "'", Connnayan_hospital))
                .AddWithValue("@indent_no", txtIndent_No.Text)
                .AddWithValue("@item_type", "Drugs")
                ' Item count is the number of rows in lvPurchasedItems at save time.
                .AddWithValue("@item_purchased", lvPurchasedItems.Items.Count)
                .AddWithValue("@purchase_value", LK_Grand_Total.Text)
                .AddWithValue("@amount_paid", txtAmountPaid.Text)
                .AddWithValue("@discount", Val(txtDiscount.Text))
                .AddWithValue("@due", Val(txtDue.Text))
            End With

            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmdInsert.ExecuteNonQuery()
            Connnayan_hospital.Close()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts stock-entry row i of lvPurchasedItems. Only after that insert succeeds are the
    ''' t_drugs balances and price categories updated; an exception shows its message and skips
    ''' both.
    ''' </summary>
    Sub Insert_into_t_drugstock_entry(ByVal i As Integer)
        Try

            Dim cmdInsert As New SqlCeCommand
            cmdInsert.CommandText = "Insert into t_drugstock_entry(indent_no, purchase_date, serial, item_code, item_name, manufacturer, batch_no, rate, mrp, quantity, uom, total, supplier_id, supplier_name) " & _
                     "Values (@indent_no, @purchase_date, @serial, @item_code, @item_name, @manufacturer, @batch_no, @rate, @mrp, @quantity, @uom, @total, @supplier_id, @supplier_name)"
            cmdInsert.Connection = Connnayan_hospital
            With cmdInsert.Parameters
                .AddWithValue("@indent_no", txtIndent_No.Text)
                .AddWithValue("@purchase_date", dtp_Indent_Date.Value)
                .AddWithValue("@serial", lvPurchasedItems.Items(i).SubItems(0).Text)
                .AddWithValue("@item_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@item_name", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@manufacturer", lvPurchasedItems.Items(i).SubItems(3).Text)
                .AddWithValue("@batch_no", lvPurchasedItems.Items(i).SubItems(4).Text)
                .AddWithValue("@rate", lvPurchasedItems.Items(i).SubItems(7).Text)
                .AddWithValue("@mrp", lvPurchasedItems.Items(i).SubItems(8).Text)
                .AddWithValue("@quantity", lvPurchasedItems.Items(i).SubItems(9).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(5).Text)
                .AddWithValue("@total", lvPurchasedItems.Items(i).SubItems(10).Text)
                .AddWithValue("@supplier_id", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key)
                .AddWithValue("@supplier_name", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Value)
            End With

            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmdInsert.ExecuteNonQuery()
            Connnayan_hospital.Close()
            Update_Drug_Stock(i)
            Update_Drugs_Price(i)
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Finds the t_drugs row with the same code, batch and manufacturer. If none exists, no balance
    ''' changes, though the stock entry is already recorded. Units purchased are added to unit
    ''' stock, and units times the row's quantity per unit are added to retail stock: 4 units and 40
    ''' pieces plus 3 units of 10 give 7 and 70.
    ''' </summary>
    Sub Update_Drug_Stock(ByVal i As Integer)
        Try
            Dim dt As New DataTable
            dt = MCP_CE.GetDataTable(STRSQL.t_drugs(" where a.drug_code = '" & SqlText(lvPurchasedItems.Items(i).SubItems(1).Text) & "'  and a.batch_no = '" & SqlText(lvPurchasedItems.Items(i).SubItems(4).Text) & "' and a.manufacturer = '" & SqlText(lvPurchasedItems.Items(i).SubItems(3).Text) & "'"), Connnayan_hospital)
            Dim count As Integer = dt.Rows.Count
            If count > 0 Then
                ''''UPDATE DRUGS STOCK
                Dim new_unit_stock As Integer = Val(dt.Rows(0)("Unit Stock Balance")) + Val(lvPurchasedItems.Items(i).SubItems(9).Text)
                Dim new_retail_stock As Integer = Val(dt.Rows(0)("Retail Stock Balance")) + (Val(lvPurchasedItems.Items(i).SubItems(9).Text) * Val(lvPurchasedItems.Items(i).SubItems(6).Text))
                Dim cmdUpdate As New SqlCeCommand("Update t_drugs SET " & _
                                                  " unit_stock_balance = @unit_stock_balance, retail_stock_balance = @retail_stock_balance  where drug_code = @drug_code  and batch_no = @batch_no  and manufacturer = @manufacturer", Connnayan_hospital)
                With cmdUpdate.Parameters
                    .AddWithValue("@unit_stock_balance", new_unit_stock)
                    .AddWithValue("@retail_stock_balance", new_retail_stock)
                    .AddWithValue("@drug_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                    .AddWithValue("@batch_no", lvPurchasedItems.Items(i).SubItems(4).Text)
                    .AddWithValue("@manufacturer", lvPurchasedItems.Items(i).SubItems(3).Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()

                cmdUpdate.ExecuteNonQuery()

            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Decides whether this purchase needs a new price category for the same code, batch and
    ''' manufacturer. With no price rows, category 1 is inserted.
    ''' </summary>
    Sub Update_Drugs_Price(ByVal i As Integer)
        Try
            Dim dt As New DataTable
            dt = GetDataTable(STRSQL.t_drugs_price(" where a.drug_code = '" & SqlText(lvPurchasedItems.Items(i).SubItems(1).Text) & "'  and a.batch_no = '" & SqlText(lvPurchasedItems.Items(i).SubItems(4).Text) & "' and a.manufacturer = '" & SqlText(lvPurchasedItems.Items(i).SubItems(3).Text) & "'"), Connnayan_hospital)
            Dim count As Integer = dt.Rows.Count
            If count > 0 Then
                ''''CHECK CURRENT PRICE CATEGORY 
                Dim entry_count = From order In dt.AsEnumerable Where order.Field(Of String)("Unit of Measurment") = lvPurchasedItems.Items(i).SubItems(5).Text = True _
               And order.Field(Of Integer)("Cost / Unit") = lvPurchasedItems.Items(i).SubItems(7).Text = True _
               And order.Field(Of Integer)("MRP / Unit") = lvPurchasedItems.Items(i).SubItems(8).Text = True
                Select order.Field(Of Integer)("Uom Qty")
                Dim cnt As Integer = entry_count.ToList.Count
                ' Exactly one matching row keeps the existing category, and nothing is inserted.
                ' No match, or more than one, adds a new category.
                Select Case cnt
                    Case 1
                        Exit Sub
                    Case Else
                        ' The new category is one above the highest existing one, so categories 1
                        ' and 2 give 3.
                        Dim curr_price_cat As Integer = dt.Compute("MAX([Price Category])", "")
                        Insert_into_t_drugs_price(i, curr_price_cat + 1)
                        Exit Sub
                End Select

            Else
                Insert_into_t_drugs_price(i, 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a price category for row i, taking the per-unit values from sub-items 7 and 8 and the
    ''' per-piece values from 11 and 12. Profit is MRP minus cost at each level: MRP 120 and cost
    ''' 100 give 20, and 12 and 10 per piece give 2.
    ''' </summary>
    Sub Insert_into_t_drugs_price(ByVal i As Integer, ByVal price_cat As Integer)
        Try
                Dim cmdInsert As New SqlCeCommand
                cmdInsert.CommandText = "Insert into t_drugs_price(drug_code, drug_name, batch_no, manufacturer, uom, uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) " & _
                         "Values (@drug_code, @drug_name, @batch_no, @manufacturer, @uom, @uom_qty, @price_cat, @cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
                cmdInsert.Connection = Connnayan_hospital
                With cmdInsert.Parameters
                    .AddWithValue("@drug_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                    .AddWithValue("@drug_name", lvPurchasedItems.Items(i).SubItems(2).Text)
                    .AddWithValue("@batch_no", lvPurchasedItems.Items(i).SubItems(4).Text)
                    .AddWithValue("@manufacturer", lvPurchasedItems.Items(i).SubItems(3).Text)
                    .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(5).Text)
                    .AddWithValue("@uom_qty", lvPurchasedItems.Items(i).SubItems(6).Text)
                    .AddWithValue("@price_cat", price_cat)
                    .AddWithValue("@cost_per_unit", lvPurchasedItems.Items(i).SubItems(7).Text)
                    .AddWithValue("@mrp_per_unit", lvPurchasedItems.Items(i).SubItems(8).Text)
                    .AddWithValue("@profit_per_unit", Val(Val(lvPurchasedItems.Items(i).SubItems(8).Text) - Val(lvPurchasedItems.Items(i).SubItems(7).Text)))
                    .AddWithValue("@cost_per_pcs", lvPurchasedItems.Items(i).SubItems(11).Text)
                    .AddWithValue("@mrp_per_pcs", lvPurchasedItems.Items(i).SubItems(12).Text)
                    .AddWithValue("@profit_per_pcs", Val(lvPurchasedItems.Items(i).SubItems(12).Text) - Val(lvPurchasedItems.Items(i).SubItems(11).Text))
                End With

                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmdInsert.ExecuteNonQuery()
                Connnayan_hospital.Close()

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Runs the same save as btnSave.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Save_Data()
    End Sub

    ''' <summary>
    ''' Resets the form and reloads the combos, next id and today's register. Unlike Save_Data, it
    ''' does not clear lvPurchasedItems itself.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
        Fill_Combo(cmbManufacturer, "company_code", "company_name", "m_manufacturer_company", "", Connnayan_hospital)
        Fill_Combo(cmbSupplier, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital)
        txtIndent_No.Text = "I" & Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital), "000")
        clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtp_Indent_Date.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Resets the form and the id and indent number without reloading combos or the register list.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital)
        txtIndent_No.Text = "I" & Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital), "000")
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        ' Due is the grand total minus amount paid and discount, so 225 − (200 + 10) gives 15;
        ' overpaying gives a negative due. Both handlers use the same formula, so the order of
        ' entry does not matter. Adding items later does not update due until one of these boxes
        ' changes.
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub

    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub
End Class
