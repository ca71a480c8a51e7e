' Drives a point-of-sale billing screen: a patient is picked from a list filtered by visit date,
' MRD number or mobile number, and stock items are searched by type and by code or name. Picking
' an item fills the detail list lvParam and its price categories. The chosen category sets the
' rate, the rate and quantity give the amount, and each line is added to lvPurchased while a
' running total and balance are kept. Saving writes one t_billing row, then one t_billing_items
' row per line with its stock update, then a balance entry, and can open the preview form. Every
' query and insert goes through the single connection field.
Imports System.Data.SqlServerCe

Public Class frmSale
    ''' <summary>
    ''' Shared by every lookup and insert on the form. The insert methods open it only when it is
    ''' closed and close it right after their command runs.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub dtpSearchDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSearchDate.ValueChanged
        ' Reloads the patient list for the chosen date with no extra condition. The date is
        ' formatted "dd MMM yyyy" with the invariant culture, so month names do not depend on the
        ' machine's locale.
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub txtS_MRD_No_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS_MRD_No.TextChanged
        ' Adds an exact match on MRD number to the date filter. Single quotes are doubled so the
        ' text stays inside the SQL literal, for example O'Neil becomes O''Neil. An empty box
        ' matches only rows whose MRD number is empty.
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.mrd_no = '" & txtS_MRD_No.Text.Replace("'", "''") & "'", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub txtS_MobileNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS_MobileNo.TextChanged
        ' Same pattern as the MRD search, but on the contact number column.
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.contact_no = '" & txtS_MobileNo.Text.Replace("'", "''") & "'", lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        ' The event also fires when the selection is cleared, so an empty selection is ignored.
        If lvPatientList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim lvItem As ListViewItem = lvPatientList.SelectedItems(0)
        ' Subitems 6 and 7 depend on the column layout built by clsLV.Patient_Records. If that
        ' layout changes, these indices change too.
        txtMrdNo.Text = lvItem.SubItems(6).Text
        txtBillTo.Text = lvItem.SubItems(7).Text

        ' Numbers the invoice from the value GetCountPlus1 returns for bills whose date, rendered
        ' with CONVERT style 106, matches the bill date in the same "dd MMM yyyy" form. This is
        ' the same computation as in Refresh_Invoice_No.
        Dim intMax1 As Integer = MCP_CE.GetCountPlus1("t_billing", " where CONVERT(nvarchar(15), bill_date, 106) = '" & dtpBillDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
        Dim strInvoiceNo As String = dtpBillDate.Value.ToString("ddMMyy") & "-" & Format(intMax1, "00")
        Dim Pro_Code As String = PC.Hospital_Name
        ' When the hospital name equals this one value, the ddMMyy prefix is replaced by a
        ' sequence/financial-year form. For example, sequence 5 gives "05/" followed by whatever
        ' MCP.GetFinYear returns for the long date text.
        Select Case Pro_Code
            Case "IxneLia"
                strInvoiceNo = Format(intMax1, "00") & "/" & MCP.GetFinYear(dtpBillDate.Value.ToString("D"))
        End Select
        txtInvoiceNo.Text = strInvoiceNo
    End Sub

    Private Sub txtSearchText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchText.TextChanged
        Try
            Dim searchText As String = txtSearchText.Text.Replace("'", "''")
            ' Code searches use a prefix match ('text%'), while name searches match anywhere
            ' ('%text%'). Any other search field, including the blank entry and "Dioptor", runs no
            ' query and leaves the list as it was.
            Select Case cmbSearchBy.Text
                Case "Lens Code"
                    clsLV.t_lens_dioptor_stock("where a.lens_code like '" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Lens Name"
                    clsLV.t_lens_dioptor_stock("where a.lens_name like '%" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Frame Code"
                    clsLV.t_framestocks(" where a.frame_code like '" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Frame Name"
                    clsLV.t_framestocks(" where a.frame_name like '%" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Drug Code"
                    clsLV.Drugs_List(" where a.drug_code like '" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Drug Name"
                    clsLV.Drugs_List(" where a.drug_name like '%" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Miscellaneous Code"
                    clsLV.t_miscellaneous_stock(" where a.item_code like '" & searchText & "%'", lvItemList, Connnayan_hospital)
                Case "Miscellaneous Name"
                    clsLV.t_miscellaneous_stock(" where a.item_name like '%" & searchText & "%'", lvItemList, Connnayan_hospital)
            End Select
        Catch ex As Exception
            ' Query errors are shown to the user and the item list keeps its previous contents.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbS_ItemType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbS_ItemType.SelectedIndexChanged
        ' Unbinding first lets the combo be rebound with the new list. The item list, search text
        ' and price categories are then reset so nothing from the previous type remains.
        cmbSearchBy.DataSource = Nothing

        lvItemList.Items.Clear()
        txtSearchText.Text = ""

        cmbPriceCat.Items.Clear()

        ' Stays Nothing for a type not listed below, so binding it leaves the search-by combo
        ' empty.
        Dim arr() As String = Nothing
        Select Case cmbS_ItemType.Text
            Case "Lens"
                arr = New String(3) {"", "Lens Code", "Lens Name", "Dioptor"}

            Case "Frame"
                arr = New String(2) {"", "Frame Code", "Frame Name"}
            Case "Drugs"
                arr = New String(2) {"", "Drug Code", "Drug Name"}
            Case "Miscellaneous"
                arr = New String(2) {"", "Miscellaneous Code", "Miscellaneous Name"}
        End Select
        cmbSearchBy.DataSource = arr

        ' Index 1 selects the first real search field, since index 0 of each list is blank. The
        ' blank type (also set when the form is cleared) has no search fields.
        If arr IsNot Nothing Then cmbSearchBy.SelectedIndex = 1
    End Sub

    Private Sub lvItemList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvItemList.SelectedIndexChanged
        If lvItemList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim lvItem As ListViewItem = lvItemList.SelectedItems(0)
        ' The item's id comes from the first subitem of the selected row and is placed unquoted in
        ' the condition, so it must be numeric. Copying the type into cmbItemType is what later
        ' steers the rate lookup and btnAddToList.
        Select Case cmbS_ItemType.Text
            Case "Drugs"
                Fill_LVParam_Drugs("Where a.id = " & lvItem.SubItems(0).Text & "")
                cmbItemType.Text = cmbS_ItemType.Text
            Case "Lens"
                Fill_LVParam_Lens("Where a.id = " & lvItem.SubItems(0).Text & "")
                cmbItemType.Text = cmbS_ItemType.Text
            Case "Frame"
                Fill_LVParam_Frame("Where a.id = " & lvItem.SubItems(0).Text & "")
                cmbItemType.Text = cmbS_ItemType.Text
            Case "Miscellaneous"
                Fill_LVParam_Miscellaneous("Where a.id = " & lvItem.SubItems(0).Text & "")
                cmbItemType.Text = cmbS_ItemType.Text
        End Select
        ' Selecting the last price category raises cmbPriceCat_SelectedIndexChanged. That looks up
        ' the rate, and the rate change then sets quantity to 1 and computes the amount.
        If cmbPriceCat.Items.Count > 0 Then
            cmbPriceCat.SelectedIndex = cmbPriceCat.Items.Count - 1
        End If

    End Sub

    ''' <summary>
    ''' Shows one miscellaneous item's fields as label/value rows, read from the first row of the
    ''' query result. The query must return at least one row, or Rows(0) throws. Row order matters
    ''' elsewhere: row 0 (the code) is read by the rate lookup and btnAddToList, and row 2 (the
    ''' category here) is what btnAddToList stores in the batch column.
    ''' </summary>
    Sub Fill_LVParam_Miscellaneous(ByVal Condition As String)
        lvParam.View = View.Details
        lvParam.GridLines = True
        lvParam.FullRowSelect = True

        lvParam.Columns.Add("Item Type", 140)
        lvParam.Columns.Add(cmbS_ItemType.Text, 300)
        lvParam.Items.Clear()
        ' Three slots are declared, but only the label (0) and value (1) are filled for each row.
        Dim arr(2) As String
        Dim tbl As New DataTable
        tbl = MCP_CE.GetDataTable(STRSQL.t_miscellaneous_stock(Condition), Connnayan_hospital)
        arr(0) = "Item Code"
        arr(1) = tbl.Rows(0).Item("Item Code").ToString
        Dim item As ListViewItem = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Item Name"
        arr(1) = tbl.Rows(0).Item("Item Name").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        txtParticular.Text = tbl.Rows(0).Item("Item Name").ToString

        arr(0) = "Item Category"
        arr(1) = tbl.Rows(0).Item("Item Category").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Unit of Measurment"
        arr(1) = tbl.Rows(0).Item("UOM").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Quantity / Unit"
        arr(1) = tbl.Rows(0).Item("Quantity Per Unit").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Unit Stock Balance"
        arr(1) = tbl.Rows(0).Item("Unit Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Stock Balance"
        arr(1) = tbl.Rows(0).Item("Retail Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        ' The quantity box shows the retail stock balance, not the unit balance.
        txtAQuantity.Text = tbl.Rows(0).Item("Retail Stock Balance").ToString
        ' Loads the price categories for the code shown in row 0. Its quotes are doubled for the
        ' literal.
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_miscellaneous_price", " where item_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "'", Connnayan_hospital)

    End Sub

    ''' <summary>
    ''' Builds the frame detail rows the same way as the miscellaneous version, from the first
    ''' result row. Here row 2 is the frame type, which btnAddToList stores as the batch value.
    ''' </summary>
    Sub Fill_LVParam_Frame(ByVal Condition As String)
        lvParam.View = View.Details
        lvParam.GridLines = True
        lvParam.FullRowSelect = True

        lvParam.Columns.Add("Item Type", 140)
        lvParam.Columns.Add(cmbS_ItemType.Text, 300)
        lvParam.Items.Clear()
        Dim arr(2) As String
        Dim tbl As New DataTable
        tbl = MCP_CE.GetDataTable(STRSQL.t_framestocks(Condition), Connnayan_hospital)
        arr(0) = "Frame Code"
        arr(1) = tbl.Rows(0).Item("Frame Code").ToString
        Dim item As ListViewItem = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Frame Name"
        arr(1) = tbl.Rows(0).Item("Frame Name").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        txtParticular.Text = tbl.Rows(0).Item("Frame Name").ToString

        arr(0) = "Type"
        arr(1) = tbl.Rows(0).Item("Type").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Shape"
        arr(1) = tbl.Rows(0).Item("Shape").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Material"
        arr(1) = tbl.Rows(0).Item("Material").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Available Quantity"
        arr(1) = tbl.Rows(0).Item("Available Quantity").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        ' Frames carry a single available quantity rather than separate unit and retail balances.
        txtAQuantity.Text = tbl.Rows(0).Item("Available Quantity").ToString
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_frame_price", " where frame_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "'", Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Builds the lens detail rows from the first result row. Row 2 is the dioptor, which
    ''' btnAddToList stores as the batch value.
    ''' </summary>
    Sub Fill_LVParam_Lens(ByVal Condition As String)
        lvParam.View = View.Details
        lvParam.GridLines = True
        lvParam.FullRowSelect = True

        lvParam.Columns.Add("Item Type", 140)
        lvParam.Columns.Add(cmbS_ItemType.Text, 300)
        lvParam.Items.Clear()
        Dim arr(2) As String
        Dim tbl As New DataTable
        tbl = MCP_CE.GetDataTable(STRSQL.t_lens_dioptor_stock(Condition), Connnayan_hospital)
        arr(0) = "Lens Code"
        arr(1) = tbl.Rows(0).Item("Lens Code").ToString
        Dim item As ListViewItem = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Lens Name"
        arr(1) = tbl.Rows(0).Item("Lens Name").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        txtParticular.Text = tbl.Rows(0).Item("Lens Name").ToString

        arr(0) = "Dioptor"
        arr(1) = tbl.Rows(0).Item("Dioptor").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)

        arr(0) = "Unit of Measurment"
        arr(1) = tbl.Rows(0).Item("UOM").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Quantity / Unit"
        arr(1) = tbl.Rows(0).Item("Retail Quantity Per Unit").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Unit Stock Balance"
        arr(1) = tbl.Rows(0).Item("Unit Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Stock Balance"
        arr(1) = tbl.Rows(0).Item("Retail Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)


        txtAQuantity.Text = tbl.Rows(0).Item("Retail Stock Balance").ToString
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_lens_price", " where lens_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "'", Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Builds the drug detail rows from the first result row. Row 2 is the batch number, so for
    ''' drugs the batch column receives a real batch.
    ''' </summary>
    Sub Fill_LVParam_Drugs(ByVal Condition As String)
        lvParam.View = View.Details
        lvParam.GridLines = True
        lvParam.FullRowSelect = True

        lvParam.Columns.Add("Item Type", 140)
        lvParam.Columns.Add(cmbS_ItemType.Text, 300)
        lvParam.Items.Clear()
        Dim arr(2) As String
        Dim tbl As New DataTable
        tbl = MCP_CE.GetDataTable(STRSQL.t_drugs(Condition), Connnayan_hospital)
        arr(0) = "Drug Code"
        arr(1) = tbl.Rows(0).Item("Drug Code").ToString
        Dim item As ListViewItem = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Drug Name"
        arr(1) = tbl.Rows(0).Item("Drug Name").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        txtParticular.Text = tbl.Rows(0).Item("Drug Name").ToString

        arr(0) = "Batch No"
        arr(1) = tbl.Rows(0).Item("Batch No").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Manufacturer"
        arr(1) = tbl.Rows(0).Item("Manufacturer").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)

        arr(0) = "Unit of Measurment"
        arr(1) = tbl.Rows(0).Item("Uom").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Quantity / Unit"
        arr(1) = tbl.Rows(0).Item("Retail Quantity Per Unit").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Unit Stock Balance"
        arr(1) = tbl.Rows(0).Item("Unit Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)
        arr(0) = "Retail Stock Balance"
        arr(1) = tbl.Rows(0).Item("Retail Stock Balance").ToString
        item = New ListViewItem(arr)
        lvParam.Items.Add(item)


        txtAQuantity.Text = tbl.Rows(0).Item("Retail Stock Balance").ToString
        ' The price lookup uses the drug code straight from the table rather than from lvParam row
        ' 0. Both hold the same value.
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_drugs_price", " where drug_code = '" & tbl.Rows(0).Item("Drug Code").ToString.Replace("'", "''") & "'", Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Order on load: purchased-list columns, today's patient list, payment modes, then the first
    ''' invoice number. Filling payment modes can raise the shared price handler, which does nothing
    ''' but clear the rate while no item type is set.
    ''' </summary>
    Private Sub frmSale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lvPurchased_columns()

        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lvPatientList, Connnayan_hospital)

        MCP_CE.Fill_Combo_Single_Item(cmbPaymentMode, "payment_mode", "m_payment_mode", "", Connnayan_hospital)
        Refresh_Invoice_No()
    End Sub

    ''' <summary>
    ''' Column positions are fixed by this order: 0 serial, 1 type, 2 code, 3 particular, 4 batch, 5
    ''' rate, 6 UOM, 7 quantity, 8 amount. Insert_into_t_billing_items reads them by these indices.
    ''' </summary>
    Sub lvPurchased_columns()
        lvPurchased.View = View.Details
        lvPurchased.GridLines = True
        lvPurchased.FullRowSelect = True
        lvPurchased.Columns.Add("Serial", 50)
        lvPurchased.Columns.Add("Type", 50)
        lvPurchased.Columns.Add("item_code", 100)
        lvPurchased.Columns.Add("Particular", 300)
        lvPurchased.Columns.Add("Batch No", 100)
        lvPurchased.Columns.Add("Rate", 50)
        lvPurchased.Columns.Add("UOM", 50)
        lvPurchased.Columns.Add("Quantity", 50)
        lvPurchased.Columns.Add("Amount", 100)
        lvPurchased.Items.Clear()
    End Sub

    ''' <summary>
    ''' Also handles payment-mode changes. The rate is cleared first, so a category with no price
    ''' row leaves it blank. The code comes from lvParam row 0 and the category is placed unquoted,
    ''' so it must be numeric. The first matching row's cost_per_pcs becomes the rate.
    ''' </summary>
    Private Sub cmbPriceCat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceCat.SelectedIndexChanged, cmbPaymentMode.SelectedIndexChanged
        txtRate.Text = ""
        Dim tbl As New DataTable
        Dim i As Integer
        Select Case cmbItemType.Text
            Case "Drugs"
                tbl = MCP_CE.GetDataTable("Select * from t_drugs_price where drug_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "' and price_cat = " & cmbPriceCat.Text & "", Connnayan_hospital)
                If tbl.Rows.Count > 0 Then
                    i = 0
                    txtRate.Text = tbl.Rows(i).Item("cost_per_pcs")
                End If
            Case "Lens"
                tbl = MCP_CE.GetDataTable("Select * from t_lens_price where lens_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "' and price_cat = " & cmbPriceCat.Text & "", Connnayan_hospital)
                If tbl.Rows.Count > 0 Then
                    i = 0
                    txtRate.Text = tbl.Rows(i).Item("cost_per_pcs")
                End If
            Case "Frame"
                tbl = MCP_CE.GetDataTable("Select * from t_frame_price where frame_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "' and price_cat = " & cmbPriceCat.Text & "", Connnayan_hospital)
                If tbl.Rows.Count > 0 Then
                    i = 0
                    txtRate.Text = tbl.Rows(i).Item("cost_per_pcs")
                End If
            Case "Miscellaneous"
                tbl = MCP_CE.GetDataTable("Select * from t_miscellaneous_price where item_code = '" & lvParam.Items(0).SubItems(1).Text.Replace("'", "''") & "' and price_cat = " & cmbPriceCat.Text & "", Connnayan_hospital)
                If tbl.Rows.Count > 0 Then
                    i = 0
                    txtRate.Text = tbl.Rows(i).Item("cost_per_pcs")
                End If
        End Select

    End Sub

    Private Sub txtQuantity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.TextChanged
        ' Val reads the leading number and gives 0 for text that is not numeric. For example,
        ' quantity "3" and rate "12.5" give an amount of 37.5.
        txtAmount.Text = Val(txtQuantity.Text) * Val(txtRate.Text)

    End Sub

    ''' <summary>
    ''' For the four stock types, the code comes from lvParam row 0 and the batch from row 2. A
    ''' blank type adds a manual line with empty code and batch. Any other type adds no row, yet the
    ''' serial and total below still advance.
    ''' </summary>
    Private Sub btnAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToList.Click
        btnSave.Enabled = True
        Dim arr(8) As String
        Select Case cmbItemType.Text
            Case "Drugs"
                arr(0) = txtSerial.Text
                arr(1) = cmbItemType.Text
                arr(2) = lvParam.Items(0).SubItems(1).Text
                arr(3) = txtParticular.Text
                arr(4) = lvParam.Items(2).SubItems(1).Text
                arr(5) = txtRate.Text
                arr(6) = txtUOM.Text
                arr(7) = txtQuantity.Text
                arr(8) = txtAmount.Text
                Dim itm As New ListViewItem(arr)
                lvPurchased.Items.Add(itm)
            Case "Lens"
                arr(0) = txtSerial.Text
                arr(1) = cmbItemType.Text
                arr(2) = lvParam.Items(0).SubItems(1).Text
                arr(3) = txtParticular.Text
                arr(4) = lvParam.Items(2).SubItems(1).Text
                arr(5) = txtRate.Text
                arr(6) = txtUOM.Text
                arr(7) = txtQuantity.Text
                arr(8) = txtAmount.Text
                Dim itm As New ListViewItem(arr)
                lvPurchased.Items.Add(itm)
            Case "Frame"

                arr(0) = txtSerial.Text
                arr(1) = cmbItemType.Text
                arr(2) = lvParam.Items(0).SubItems(1).Text
                arr(3) = txtParticular.Text
                arr(4) = lvParam.Items(2).SubItems(1).Text
                arr(5) = txtRate.Text
                arr(6) = txtUOM.Text
                arr(7) = txtQuantity.Text
                arr(8) = txtAmount.Text
                Dim itm As New ListViewItem(arr)
                lvPurchased.Items.Add(itm)
            Case "Miscellaneous"
                arr(0) = txtSerial.Text
                arr(1) = cmbItemType.Text
                arr(2) = lvParam.Items(0).SubItems(1).Text
                arr(3) = txtParticular.Text
                arr(4) = lvParam.Items(2).SubItems(1).Text
                arr(5) = txtRate.Text
                arr(6) = txtUOM.Text
                arr(7) = txtQuantity.Text
                arr(8) = txtAmount.Text
                Dim itm As New ListViewItem(arr)
                lvPurchased.Items.Add(itm)
            Case ""
                arr(0) = txtSerial.Text
                arr(1) = cmbItemType.Text
                arr(2) = ""
                arr(3) = txtParticular.Text
                arr(4) = ""
                arr(5) = txtRate.Text
                arr(6) = txtUOM.Text
                arr(7) = txtQuantity.Text
                arr(8) = txtAmount.Text
                Dim itm As New ListViewItem(arr)
                lvPurchased.Items.Add(itm)
        End Select
        ' Serial goes up by one and the line amount is added to the total, for example 100 + 37.5
        ' = 137.5. The entry fields are then cleared for the next item.
        txtSerial.Text = Val(txtSerial.Text) + 1
        txtTotal.Text = Val(txtTotal.Text) + Val(txtAmount.Text)
        cmbItemType.Text = ""
        cmbPriceCat.Items.Clear()
        txtParticular.Text = ""
        txtRate.Text = ""
        txtUOM.Text = ""
        txtQuantity.Text = ""
        txtAQuantity.Text = ""
        txtAmount.Text = ""
    End Sub

    Private Sub txtDiscount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged, txtNarration.TextChanged
        ' Also runs on narration changes. Balance is total minus discount and advance, for example
        ' 500 - (50 + 200) = 250. Decimals are kept.
        txtBalance.Text = Val(txtTotal.Text) - (Val(txtDiscount.Text) + Val(txtAdvance.Text))
    End Sub

    Private Sub txtAdvance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdvance.TextChanged
        ' Here the values are held as Int32, so Val's Double is rounded (half to even). A total of
        ' 137.5 becomes 138, so an advance change can give a different balance than a discount
        ' change for the same figures.
        Dim Total As Int32 = Val(txtTotal.Text)
        Dim Dis As Int32 = Val(txtDiscount.Text)
        Dim NP As Int32 = (Total - Dis)
        Dim ADV As Int32 = Val(txtAdvance.Text)
        txtBalance.Text = (NP - ADV)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Validation covers only header fields. Each line is renumbered 1..n before its insert, so
        ' the stored serial does not depend on what was typed. The insert methods catch their own
        ' errors, so a failed line shows a message and the loop goes on.
        If Validate_Entry() = True Then
            Insert_into_t_billing()
            For i As Integer = 0 To lvPurchased.Items.Count - 1 Step 1
                lvPurchased.Items(i).SubItems(0).Text = i + 1
                Insert_into_t_billing_items(i)
            Next
            Balance_sheet()
            Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                Case vbYes
                    ' Printing passes the header values to the preview form and closes this form.
                    ' Choosing No clears the purchased list and the rest of the form.
                    Fill_Param()
                Case vbNo
                    lvPurchased.Items.Clear()
                    MCP.ClearAll(Me)
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Fills parameter slots 0 to 4 of the preview form's list, with the report name set to
    ''' "Billing". The form then closes, so these values must be read from the controls before
    ''' Close.
    ''' </summary>
    Sub Fill_Param()
        frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "Billing")
        clsCRPT.Fill_Param(1, "MRD No", txtMrdNo.Text)
        clsCRPT.Fill_Param(2, "Date", dtpBillDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtBillTo.Text)
        clsCRPT.Fill_Param(4, "Invoice No", txtInvoiceNo.Text)
        frmPreview.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Splits the advance against the net bill, n_bal = total - discount, all rounded to Int32.
    ''' With total 500 and discount 50 (net 450): an advance of 450 bills 450 with nothing left
    ''' over. An advance of 500 bills 450 and sets ch to 50. An advance of 300 bills 300 and sets dh
    ''' to 150. acc_bal is the negated balance text, so a balance of 150 is passed as -150.
    ''' </summary>
    Sub Balance_sheet()
        ' The date is turned into text with the current culture's default format.
        Dim dt1 As String = dtpBillDate.Value
        Dim mrd As String = txtMrdNo.Text
        Dim inv As String = txtInvoiceNo.Text
        Dim py_mode As String = cmbPaymentMode.Text
        Dim nrn As String = txtNarration.Text
        Dim t_bill As Int32 = Val(txtTotal.Text)
        Dim dis As Int32 = Val(txtDiscount.Text)
        Dim adv As Int32 = Val(txtAdvance.Text)
        Dim ch As Integer = 0
        Dim dh As Int32 = 0
        Dim n_bal As Int32 = t_bill - dis
        Dim acc_bal As Int32 = -1 * Val(txtBalance.Text)
        Dim Total_Billed As Int32 = 0
        Select Case adv
            Case n_bal
                Total_Billed = n_bal
                ch = 0
                dh = 0
            Case Is > n_bal
                Total_Billed = n_bal
                ch = adv - n_bal
                dh = 0
            Case Is < n_bal
                Total_Billed = adv
                ch = 0
                dh = n_bal - adv
        End Select
        Dim remarks As String = txtRemarks.Text
        clsInventory.Insert_into_t_balance(dt1, mrd, inv, py_mode, nrn, t_bill, dis, adv, Total_Billed, ch, dh, acc_bal, remarks, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Inserts line i of lvPurchased, reading columns by the indices set in lvPurchased_columns.
    ''' Rate and quantity go through Val, while amount is passed as text. The stock update runs
    ''' inside the same Try only after the insert succeeds, so a failed insert leaves that item's
    ''' stock unchanged.
    ''' </summary>
    Sub Insert_into_t_billing_items(ByVal i As Integer)
        Dim cmd As SqlCeCommand
        Try
            Dim myCmd As New SqlCeCommand
            myCmd.CommandText = "Insert into t_billing_items(bill_date, invoice_no, mrd_no,patient_name, slno, item_type, item_code, particular, batch_no, rate, uom, quantity, amount) Values (@bill_date, @invoice_no, @mrd_no, @patient_name, @slno, @item_type, @item_code, @particular, @batch_no, @rate, @uom, @quantity, @amount)"
            myCmd.Connection = Connnayan_hospital
            cmd = myCmd

            With cmd.Parameters
                .AddWithValue("@bill_date", dtpBillDate.Value)
                .AddWithValue("@invoice_no", txtInvoiceNo.Text)
                .AddWithValue("@mrd_no", txtMrdNo.Text)
                .AddWithValue("@patient_name", txtBillTo.Text)
                .AddWithValue("@slno", lvPurchased.Items(i).SubItems(0).Text)
                .AddWithValue("@item_type", lvPurchased.Items(i).SubItems(1).Text)
                .AddWithValue("@item_code", lvPurchased.Items(i).SubItems(2).Text)
                .AddWithValue("@particular", lvPurchased.Items(i).SubItems(3).Text)
                .AddWithValue("@batch_no", lvPurchased.Items(i).SubItems(4).Text)
                .AddWithValue("@rate", Val(lvPurchased.Items(i).SubItems(5).Text))
                .AddWithValue("@uom", lvPurchased.Items(i).SubItems(6).Text)
                .AddWithValue("@quantity", Val(lvPurchased.Items(i).SubItems(7).Text))
                .AddWithValue("@amount", lvPurchased.Items(i).SubItems(8).Text)

            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then
                Connnayan_hospital.Open()
            End If
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            Dim code As String = lvPurchased.Items(i).SubItems(2).Text
            Dim batch_no As String = lvPurchased.Items(i).SubItems(4).Text
            Dim quantity As Integer = Val(lvPurchased.Items(i).SubItems(7).Text)
            ' Drugs and lenses pass a batch number; frames and miscellaneous items pass only code
            ' and quantity. Manual lines with a blank type update no stock. The quantity is
            ' rounded to Integer by the assignment above.
            Select Case lvPurchased.Items(i).SubItems(1).Text
                Case "Drugs"
                    clsInventory.Update_Drug_Stock("Sale", code, batch_no, quantity, 1, Connnayan_hospital)
                Case "Lens"
                    clsInventory.Update_Lens_Stock("Sale", code, batch_no, quantity, 1, Connnayan_hospital)
                Case "Frame"
                    clsInventory.Update_Frame_Stock("Sale", code, quantity, 1, Connnayan_hospital)
                Case "Miscellaneous"
                    clsInventory.Update_Miscellaneous_Stock("Sale", code, quantity, 1, Connnayan_hospital)
            End Select

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the bill header. Total and advance are passed as the text in their boxes, and balance
    ''' is stored negated (150 becomes -150), the same sign that Balance_sheet uses for acc_bal.
    ''' </summary>
    Sub Insert_into_t_billing()
        Dim cmd As SqlCeCommand
        Try
            Dim myCmd As New SqlCeCommand
            myCmd.CommandText = "Insert into t_billing(bill_to, mrd_no, invoice_no, bill_date, total, discount, advance, balance) Values (@bill_to, @mrd_no, @invoice_no, @bill_date, @total, @discount, @advance, @balance)"
            myCmd.Connection = Connnayan_hospital
            cmd = myCmd

            With cmd.Parameters
                .AddWithValue("@bill_to", txtBillTo.Text)
                .AddWithValue("@mrd_no", txtMrdNo.Text)
                .AddWithValue("@invoice_no", txtInvoiceNo.Text)
                .AddWithValue("@bill_date", dtpBillDate.Value)
                .AddWithValue("@total", txtTotal.Text)
                .AddWithValue("@discount", Val(txtDiscount.Text))
                .AddWithValue("@advance", txtAdvance.Text)
                .AddWithValue("@balance", -1 * Val(txtBalance.Text))

            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then
                Connnayan_hospital.Open()
            End If
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Required-field check. Any non-empty text passes, spaces included, and clears the error icon;
    ''' empty text sets the icon and returns False.
    ''' </summary>
    Function Check_txtMRD_No() As Boolean

        Dim myLength As Integer = txtMrdNo.Text.Length()
        If myLength > 0 Then
            err1.SetError(txtMrdNo, String.Empty)
            Return True
        Else
            err1.SetError(txtMrdNo, "This field is required.")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same required-field rule, applied to the bill-to name.
    ''' </summary>
    Function Check_txtBillTo() As Boolean

        Dim myLength As Integer = txtBillTo.Text.Length()
        If myLength > 0 Then
            err1.SetError(txtBillTo, String.Empty)
            Return True
        Else
            err1.SetError(txtBillTo, "This field is required.")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same rule for the invoice number, which is normally filled by Refresh_Invoice_No.
    ''' </summary>
    Function Check_txtInvoiceNo() As Boolean

        Dim myLength As Integer = txtInvoiceNo.Text.Length()
        If myLength > 0 Then
            err1.SetError(txtInvoiceNo, String.Empty)
            Return True
        Else
            err1.SetError(txtInvoiceNo, "This field is required.")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same rule. A total of "0" passes because only the length is checked.
    ''' </summary>
    Function Check_txtTotal() As Boolean

        Dim myLength As Integer = txtTotal.Text.Length()
        If myLength > 0 Then
            err1.SetError(txtTotal, String.Empty)
            Return True
        Else
            err1.SetError(txtTotal, "This field is required.")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same rule for the advance box. An advance of 0 must still be typed for Save to proceed.
    ''' </summary>
    Function Check_txtAdavnce() As Boolean

        Dim myLength As Integer = txtAdvance.Text.Length()
        If myLength > 0 Then
            err1.SetError(txtAdvance, String.Empty)
            Return True
        Else
            err1.SetError(txtAdvance, "This field is required.")
            Return False
        End If

    End Function

    Function Validate_Entry() As Boolean

        ' AndAlso stops at the first empty field, so only that field gets an error icon. Fields
        ' after it keep whatever icon state they had before.
        If Check_txtMRD_No() AndAlso _
         Check_txtBillTo() AndAlso _
         Check_txtInvoiceNo() AndAlso _
         Check_txtTotal() Then
            If Check_txtAdavnce() Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Changing the bill date renumbers the invoice, because the sequence is counted per day.
    ''' </summary>
    Private Sub dtpBillDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpBillDate.ValueChanged
        Refresh_Invoice_No()
    End Sub

    ''' <summary>
    ''' The invoice number is ddMMyy, a dash, then the sequence padded by "00". Sequence 7 gives
    ''' "-07"; 123 is not cut and gives "-123". The same hospital-name switch as in the patient
    ''' handler applies.
    ''' </summary>
    Sub Refresh_Invoice_No()
        Dim intMax1 As Integer = MCP_CE.GetCountPlus1("t_billing", " where CONVERT(nvarchar(15), bill_date, 106) = '" & dtpBillDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital)
        Dim strInvoiceNo As String = dtpBillDate.Value.ToString("ddMMyy") & "-" & Format(intMax1, "00")
        Dim Pro_Code As String = PC.Hospital_Name
        Select Case Pro_Code
            Case "IxneLia"
                strInvoiceNo = Format(intMax1, "00") & "/" & MCP.GetFinYear(dtpBillDate.Value.ToString("D"))
        End Select
        txtInvoiceNo.Text = strInvoiceNo
    End Sub

    Private Sub btnTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemp.Click
        Dim dt As DateTime = DateTime.Now
        txtBillTo.Text = "Cash"
        ' Fills a walk-in customer: bill-to "Cash" and an MRD of "TEMP-" followed by the current
        ' millisecond (0 to 999, unpadded) and the value from MCP.GetRandom.
        txtMrdNo.Text = "TEMP-" & dt.Millisecond & MCP.GetRandom(72883, 393389)
    End Sub

    Private Sub txtRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate.TextChanged
        ' Any rate change, including clearing it, resets quantity to 1. That fires
        ' txtQuantity_TextChanged, so the amount becomes equal to the rate. Quantity must
        ' therefore be entered after the rate is set.
        txtQuantity.Text = 1
        txtAmount.Text = Val(txtQuantity.Text) * Val(txtRate.Text)
    End Sub
End Class
