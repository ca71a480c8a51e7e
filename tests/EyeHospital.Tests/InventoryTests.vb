Imports System.Data.SqlServerCe
Imports System.Reflection

''' <summary>
''' The pharmacy, lens, frame and miscellaneous stock, price and purchase screens, each driven
''' through its own form as a user runs it. The stock and master rows the screens of issue 10 write
''' (lens list, dioptors, frame and miscellaneous stock) are put in the scratch database as those
''' screens write them.
''' </summary>
Public Class InventoryTests

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>A control or toolbar button of a form, by its name (most are Private WithEvents).</summary>
    Private Shared Function C(ByVal f As Form, ByVal name As String) As Object
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f, Nothing)
    End Function

    Private Shared Function Open(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Pump()
        Return f
    End Function

    Private Shared Sub Press(ByVal f As Form, ByVal button As String)
        C(f, button).PerformClick()
        Pump()
    End Sub

    ''' <summary>Selects, as a click does, the row of a list whose column holds the text.</summary>
    Private Shared Sub Pick(ByVal f As Form, ByVal list As String, ByVal column As Integer, ByVal text As String)
        Dim lv As ListView = C(f, list)
        lv.SelectedItems.Clear()
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(column).Text = text).Selected = True
        Pump()
    End Sub

    Private Shared Function ErrorOn(ByVal f As Form, ByVal control As String) As String
        Return CType(C(f, "err1"), ErrorProvider).GetError(C(f, control))
    End Function

    ''' <summary>The single value of a query.</summary>
    Private Shared Function Value(ByVal sql As String) As Object
        Return Query(sql).Rows(0)(0)
    End Function

    ''' <summary>A parameterised insert through the program's connection; values fill @p0, @p1, ...</summary>
    Private Shared Sub Insert(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim conn As New SqlCeConnection(MCP.cn())
        Dim cmd As New SqlCeCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub

    Private Shared Sub AddDrugBatch()
        Insert("Insert into t_drugs (drug_code, drug_name, batch_no, manufacturer, uom, retail_quantity_per_unit, unit_stock_balance, retail_stock_balance, alert_value, mfg_date, exp_date, exp_month, exp_year) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
               "X0001", "Xiidra", "B1", "NOVARTIS", "Dozen", 12, 2, 24, 5, "January 2026", "January 2028", "01", "2028")
    End Sub

    Private Shared Sub AddLensStock()
        Insert("Insert into m_lens_diopter (dioptor) Values (@p0)", "1.5")
        Insert("Insert into t_lens_dioptor_stock (lens_code, lens_name, dioptor, uom, retail_quantity_per_unit, unit_stock_balance, retail_stock_balance, alert_value) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
               "L001", "Single Vision", "1.5", "Dozen", 12, 2, 24, 1)
    End Sub

    Private Shared Sub AddFrameStock()
        Insert("Insert into t_framestocks (frame_code, frame_name, type, shape, material, style, available_quantity, alert_value) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
               "F001", "RAYBAN", "sunglasses", "Oval", "Metal", "Classic", 10, 2)
    End Sub

    Private Shared Sub AddMiscStock()
        Insert("Insert into t_miscellaneous_stock (item_category, serial, item_code, item_name, uom, quantity_per_unit, unit_stock_bal, retail_stock_bal, alert_value) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
               "Eye OPD Set", 1, "EYEOPD01", "Slit Lamp", "Dozen", 12, 2, 24, 1)
    End Sub

    <Test> Public Sub J42_DrugsList()
        Dim f = Open(Of frmDrugsList)()
        Assert.That(C(f, "lvDrugsList").Items.Count, [Is].EqualTo(26))
        f.cmbAlphabet.Text = "Z"
        Assert.That(f.txtDrugCode.Text, [Is].EqualTo("Z0001"))
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtDrugName"), [Is].EqualTo("This field is required."))
        f.txtDrugName.Text = "Zylet"
        Press(f, "btn_Add")
        Assert.That(Value("Select drug_name from m_druglists where drug_code = 'Z0001'"), [Is].EqualTo("Zylet"))

        Press(f, "btn_Cancel")
        Pick(f, "lvDrugsList", 3, "Z0001")
        f.txtDrugName.Text = "Zylet LE"
        Press(f, "btn_Edit")
        Assert.That(Value("Select drug_name from m_druglists where drug_code = 'Z0001'"), [Is].EqualTo("Zylet LE"))
        Press(f, "btn_Cancel")
        Pick(f, "lvDrugsList", 3, "Z0001")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from m_druglists where drug_code = 'Z0001'").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J44_DrugBatches()
        Dim f = Open(Of frmDrugsBatch)()
        f.txtSearchDrugName.Text = "Xiidra"
        Pick(f, "lvSearchDrugsList", 3, "X0001")
        Assert.That(f.txtDrugName.Text, [Is].EqualTo("Xiidra"))
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtBatchNo"), [Is].EqualTo("This field is required."))
        f.txtBatchNo.Text = "B1"
        C(f, "cmbManufacturer").Text = "NOVARTIS"
        C(f, "cmbUOM").Text = "Dozen"
        f.txtStockBalUOM.Text = "2"
        Assert.That(f.txtStockBalRetail.Text, [Is].EqualTo("24"))
        f.txtAlertValue.Text = "5"
        f.dtpMFGDate.Value = Date.Today.AddMonths(-2)
        f.dtpExpDate.Value = Date.Today.AddYears(2)
        Press(f, "btn_Add")
        Dim batch As DataRow = Query("Select * from t_drugs").Rows(0)
        Assert.That({batch("drug_code"), batch("uom"), batch("retail_quantity_per_unit"), batch("retail_stock_balance")}, [Is].EqualTo({"X0001", "Dozen", 12, 24}))

        Pick(f, "lvDrugsList", 3, "B1")
        f.txtStockBalUOM.Text = "3"
        Press(f, "btn_Edit")
        Assert.That(Value("Select retail_stock_balance from t_drugs"), [Is].EqualTo(36))
        Pick(f, "lvDrugsList", 3, "B1")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J45_DrugPrices()
        AddDrugBatch()
        Dim f = Open(Of frmDrugsPrice)()
        Pick(f, "lvSearchDrugsList", 3, "B1")
        Assert.That(C(f, "cmbUOM").Text, [Is].EqualTo("Dozen"))
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        f.txtCostPerUnit.Text = "100"
        f.txtMRP_per_Unit.Text = "120"
        f.txtRetail_Cost.Text = "9"
        f.txtRetail_MRP.Text = "11"
        Press(f, "btn_Add")
        Dim price As DataRow = Query("Select * from t_drugs_price").Rows(0)
        Assert.That({price("uom"), price("uom_qty"), price("price_cat"), price("profit_per_unit"), price("profit_per_pcs")}, [Is].EqualTo({"Dozen", 12, 1, 20, 2}))
        Assert.That(Value("Select price_updated from t_drugs"), [Is].EqualTo(1))
        Assert.That(C(f, "lvSearchDrugsList").Items.Count, [Is].EqualTo(0))

        f.txtSearchDrugCode.Text = "X0001"
        Pick(f, "lvDrugsList", 7, "1")
        f.txtMRP_per_Unit.Text = "130"
        Press(f, "btn_Edit")
        Assert.That(Query("Select price_cat, mrp_per_unit from t_drugs_price").Rows(0).ItemArray, [Is].EqualTo({1, 130}))
        Pick(f, "lvDrugsList", 7, "1")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J46_DrugsWithPackages()
        Dim f = Open(Of frmDrugsPackages)()
        f.txtSearchDrugCode.Text = "X0001"
        Pick(f, "lvSearchDrugsList", 3, "X0001")
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "cmbPackage"), [Is].EqualTo("This field is required."))
        C(f, "cmbPackage").Text = "OCT"
        Assert.That(f.txtPackageCode.Text, [Is].EqualTo("P003"))
        f.txtInstruction.Text = "Twice a day"
        Press(f, "btn_Add")
        Assert.That(Query("Select package_code, serial, drug_code, instruction from t_drugs_with_packages").Rows(0).ItemArray, [Is].EqualTo({"P003", 1, "X0001", "Twice a day"}))

        Pick(f, "lvDrugsList", 4, "X0001")
        f.txtInstruction.Text = "Thrice a day"
        Press(f, "btn_Edit")
        Assert.That(Value("Select instruction from t_drugs_with_packages"), [Is].EqualTo("Thrice a day"))
        Pick(f, "lvDrugsList", 4, "X0001")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs_with_packages").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J47_PurchaseDrugs()
        AddDrugBatch()
        Insert("Insert into t_drugs_price (drug_code, drug_name, batch_no, manufacturer, uom, uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
               "X0001", "Xiidra", "B1", "NOVARTIS", "Dozen", 12, 1, 100, 120, 20, 9, 11, 2)
        Insert("Insert into t_drugs_with_packages (package_code, package_name, serial, drug_code, drug_name) Values (@p0, @p1, @p2, @p3, @p4)", "P003", "OCT", 1, "X0001", "Xiidra")
        Dim f = Open(Of frmDrugPurchase)()
        C(f, "cmbAlphabet").Text = "Drugs Used with Package"
        C(f, "cmbPackages").Text = "OCT"
        Pick(f, "lvSearchDrugsList", 3, "B1")
        Assert.That(C(f, "txtMRPPerPcs").Text, [Is].EqualTo("11"))
        C(f, "cmbSupplier").Text = "Sample Supplier"
        Press(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtUnitPurchased"), [Is].EqualTo("This field is required."))
        C(f, "txtUnitPurchased").Text = "3"
        Assert.That(C(f, "LK_New_Retail_Stock").Text, [Is].EqualTo("60"))
        Press(f, "btnAdd")
        Pick(f, "lvSearchDrugsList", 3, "B1")
        C(f, "txtUnitPurchased").Text = "2"
        C(f, "txtMRPPerUnit").Text = "150"
        Press(f, "btnAdd")
        C(f, "txtAmountPaid").Text = "500"
        Press(f, "btnSave")

        Assert.That(Query("Select unit_stock_balance, retail_stock_balance from t_drugs").Rows(0).ItemArray, [Is].EqualTo({7, 84}))
        Assert.That(Query("Select quantity from t_drugstock_entry").Rows.Count, [Is].EqualTo(2))
        Assert.That(Query("Select price_cat, uom_qty, mrp_per_unit, mrp_per_pcs from t_drugs_price order by price_cat").Rows(1).ItemArray, [Is].EqualTo({2, 12, 150, 11}))
        Assert.That(Query("Select item_type, purchase_value from t_purchase_register").Rows(0).ItemArray, [Is].EqualTo({"Drugs", 500}))
        Assert.That(C(f, "lvPurchaseRegister").Items.Count, [Is].EqualTo(1))
        Assert.That(Messages, [Is].EqualTo({"Record Save"}))
    End Sub

    <Test> Public Sub J50_LensStock()
        Insert("Insert into m_lens (lens_code, lens_name) Values (@p0, @p1)", "L001", "Single Vision")
        Insert("Insert into m_lens_diopter (dioptor) Values (@p0)", "1.5")
        Dim f = Open(Of frmLensStock)()
        Pick(f, "lvSearchLens", 1, "L001")
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "cmbDioptor"), [Is].EqualTo("This field is required."))
        C(f, "cmbDioptor").Text = "1.5"
        C(f, "cmbUOM").Text = "Dozen"
        C(f, "txtStockBalUOM").Text = "2"
        C(f, "txtAlertValue").Text = "1"
        Press(f, "btn_Add")
        Assert.That(Query("Select lens_name, uom, retail_quantity_per_unit, retail_stock_balance from t_lens_dioptor_stock").Rows(0).ItemArray, [Is].EqualTo({"Single Vision", "Dozen", 12, 24}))

        Pick(f, "lvLensStockList", 1, "L001")
        C(f, "txtStockBalUOM").Text = "3"
        Press(f, "btn_Edit")
        Assert.That(Value("Select retail_stock_balance from t_lens_dioptor_stock"), [Is].EqualTo(36))
        Pick(f, "lvLensStockList", 1, "L001")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_lens_dioptor_stock").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J51_LensPrices()
        AddLensStock()
        Dim f = Open(Of frmLensPrice)()
        Pick(f, "lvSearchLensList", 1, "L001")
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        C(f, "txtCostPerUnit").Text = "500"
        C(f, "txtMRP_per_Unit").Text = "650"
        C(f, "txtRetail_Cost").Text = "45"
        C(f, "txtRetail_MRP").Text = "60"
        Press(f, "btn_Add")
        Assert.That(Query("Select diopter, uom, uom_qty, price_cat, profit_per_unit from t_lens_price").Rows(0).ItemArray, [Is].EqualTo({"1.5", "Dozen", 12, 1, 150}))
        Assert.That(Value("Select price_updated from t_lens_dioptor_stock"), [Is].EqualTo(1))

        Pick(f, "lvLensPriceList", 1, "L001")
        C(f, "txtMRP_per_Unit").Text = "700"
        Press(f, "btn_Edit")
        Assert.That(Value("Select mrp_per_unit from t_lens_price"), [Is].EqualTo(700))
        Pick(f, "lvLensPriceList", 1, "L001")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_lens_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J52_PurchaseLens()
        AddLensStock()
        Insert("Insert into t_lens_price (lens_code, lens_name, diopter, uom, uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)",
               "L001", "Single Vision", "1.5", "Dozen", 12, 1, 500, 650, 150, 45, 60, 15)
        Dim f = Open(Of frmLensPurchase)()
        Pick(f, "lvSearchLens", 1, "L001")
        C(f, "cmbSupplier").Text = "Sample Supplier"
        Press(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtUnitPurchased"), [Is].EqualTo("This field is required."))
        C(f, "txtUnitPurchased").Text = "2"
        Press(f, "btnAdd")
        C(f, "txtAmountPaid").Text = "1000"
        Press(f, "btnSave")

        Assert.That(Query("Select unit_stock_balance, retail_stock_balance from t_lens_dioptor_stock").Rows(0).ItemArray, [Is].EqualTo({4, 48}))
        Assert.That(Query("Select quantity_purchased, amount from t_lensstock_entry").Rows(0).ItemArray, [Is].EqualTo({2, 1000}))
        Assert.That(Query("Select * from t_lens_price").Rows.Count, [Is].EqualTo(1))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Lens"))
        Assert.That(Messages, [Is].EqualTo({"Record Save"}))
    End Sub

    <Test> Public Sub J56_FramePrices()
        AddFrameStock()
        Dim f = Open(Of frmFramePrice)()
        Pick(f, "lv_t_framestocks", 1, "F001")
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerPcs"), [Is].EqualTo("This field is required."))
        C(f, "txtCostPerPcs").Text = "800"
        C(f, "txtMrpPerPcs").Text = "1200"
        Press(f, "btn_Add")
        Assert.That(Query("Select price_cat, cost_per_pcs, profit_per_pcs from t_frame_price").Rows(0).ItemArray, [Is].EqualTo({1, 800, 400}))
        Assert.That(Value("Select price_updated from t_framestocks"), [Is].EqualTo(1))

        Pick(f, "lv_t_frame_price", 1, "F001")
        C(f, "txtMrpPerPcs").Text = "1300"
        Press(f, "btn_Edit")
        Assert.That(Value("Select mrp_per_pcs from t_frame_price"), [Is].EqualTo(1300))
        Pick(f, "lv_t_frame_price", 1, "F001")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_frame_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J57_PurchaseFrames()
        AddFrameStock()
        Insert("Insert into t_frame_price (frame_code, frame_name, price_cat, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@p0, @p1, @p2, @p3, @p4, @p5)", "F001", "RAYBAN", 1, 800, 1200, 400)
        Dim f = Open(Of frmFramePurchase)()
        Assert.That(C(f, "cmbSupplierName").Items.Count, [Is].EqualTo(2))
        Pick(f, "lvSearchFrames", 1, "F001")
        Assert.That(C(f, "txtRate").Text, [Is].EqualTo("800"))
        C(f, "cmbSupplierName").Text = "Sample Supplier"
        Press(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtQuantity"), [Is].EqualTo("This field is required."))
        C(f, "txtQuantity").Text = "2"
        C(f, "txtMrp").Text = "1250"
        Press(f, "btnAdd")
        C(f, "txtAmountPaid").Text = "1600"
        Press(f, "btnSave")

        Assert.That(Value("Select available_quantity from t_framestocks"), [Is].EqualTo(12))
        Assert.That(Query("Select quantity, total from t_framestock_entry").Rows(0).ItemArray, [Is].EqualTo({2, 1600}))
        Assert.That(Query("Select price_cat, mrp_per_pcs from t_frame_price where price_cat = 2").Rows(0).ItemArray, [Is].EqualTo({2, 1250}))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Frame"))
        Assert.That(C(f, "lvPurchaseRegister").Items.Count, [Is].EqualTo(1))
        Assert.That(Messages, [Is].EqualTo({"Record Save"}))
    End Sub

    <Test> Public Sub J58_MiscellaneousGroupsAndItems()
        Dim f = Open(Of frmMiscellenious)()
        Press(f, "btn_G_Add")
        Assert.That(ErrorOn(f, "txtGroupName"), [Is].EqualTo("This field is required."))
        C(f, "txtGroupName").Text = "Contact Lens Kit"
        C(f, "cmbAllowSale").Text = "Yes"
        Press(f, "btn_G_Add")
        Assert.That(Value("Select allow_sale from m_miscellaneous_group where group_name = 'Contact Lens Kit'"), [Is].EqualTo("Yes"))

        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "cmbGroupName"), [Is].EqualTo("This field is required."))
        C(f, "cmbGroupName").Text = "Contact Lens Kit"
        C(f, "txtItemCode").Text = "CLK01"
        C(f, "txtItemName").Text = "Lens Case"
        Press(f, "btn_Add")
        Assert.That(Query("Select group_name, serial from m_miscellaneous_items where item_code = 'CLK01'").Rows(0).ItemArray, [Is].EqualTo({"Contact Lens Kit", 1}))
        Press(f, "btn_Cancel")
        Pick(f, "lstGroupItems", 3, "CLK01")
        C(f, "txtItemName").Text = "Lens Case Blue"
        Press(f, "btn_Edit")
        Assert.That(Value("Select item_name from m_miscellaneous_items where item_code = 'CLK01'"), [Is].EqualTo("Lens Case Blue"))
        Press(f, "btn_Cancel")
        Pick(f, "lstGroupItems", 3, "CLK01")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from m_miscellaneous_items where item_code = 'CLK01'").Rows.Count, [Is].EqualTo(0))

        Pick(f, "lstGropNames", 1, "Contact Lens Kit")
        C(f, "txtGroupName").Text = "Contact Lens Kits"
        Press(f, "btn_G_Edit")
        Assert.That(Value("Select allow_sale from m_miscellaneous_group where group_name = 'Contact Lens Kits'"), [Is].EqualTo("Yes"))
        Pick(f, "lstGropNames", 1, "Contact Lens Kits")
        Press(f, "btn_G_Delete")
        Assert.That(Query("Select * from m_miscellaneous_group where group_name like 'Contact Lens Kit%'").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record Save", "Record updated successfully.", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J60_MiscellaneousPrices()
        AddMiscStock()
        Dim f = Open(Of frmMiscelleniousPrice)()
        C(f, "cmbS_ItemCategory").Text = "Eye OPD Set"
        Pick(f, "lstGroupItems", 3, "EYEOPD01")
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        C(f, "txtCostPerUnit").Text = "100"
        C(f, "txtMrpPerUnit").Text = "150"
        C(f, "txtCostPerPcs").Text = "10"
        C(f, "txtMrpPerPcs").Text = "15"
        Press(f, "btn_Add")
        Assert.That(Query("Select uom, uom_quantity, price_cat, profit_per_unit, profit_per_pcs from t_miscellaneous_price").Rows(0).ItemArray, [Is].EqualTo({"Dozen", 12, 1, 50, 5}))

        Pick(f, "lv_t_miscellaneous_price", 2, "EYEOPD01")
        C(f, "txtMrpPerUnit").Text = "160"
        Press(f, "btn_Edit")
        Assert.That(Value("Select mrp_per_unit from t_miscellaneous_price"), [Is].EqualTo(160))
        Pick(f, "lv_t_miscellaneous_price", 2, "EYEOPD01")
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from t_miscellaneous_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    <Test> Public Sub J61_PurchaseMiscellaneousItems()
        AddMiscStock()
        Insert("Insert into t_miscellaneous_price (item_category, item_code, item_name, uom, uom_quantity, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)",
               "Eye OPD Set", "EYEOPD01", "Slit Lamp", "Dozen", 12, 1, 100, 150, 50, 10, 15, 5)
        Dim f = Open(Of frmMiscPurchase)()
        C(f, "cmbS_Category").Text = "Eye OPD Set"
        Pick(f, "lstGroupItems", 3, "EYEOPD01")
        C(f, "cmbSupplierName").Text = "Sample Supplier"
        Press(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtQuantity"), [Is].EqualTo("This field is required."))
        C(f, "txtQuantity").Text = "2"
        Press(f, "btnAdd")
        C(f, "txtAmountPaid").Text = "200"
        Press(f, "btnSave")

        Assert.That(Query("Select unit_stock_bal, retail_stock_bal from t_miscellaneous_stock").Rows(0).ItemArray, [Is].EqualTo({4, 48}))
        Assert.That(Query("Select uom_qty, quantity, amount from t_purchase_miscellaneous_items").Rows(0).ItemArray, [Is].EqualTo({12, 2, 200}))
        Assert.That(Query("Select * from t_miscellaneous_price").Rows.Count, [Is].EqualTo(1))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Miscellaneous"))
        Assert.That(Messages, [Is].EqualTo({"Record Save"}))
    End Sub

    <Test> Public Sub J21_PackageListAndPrices()
        Dim f = Open(Of frmPackageList)()
        Dim code As String = C(f, "txtPackageCode").Text
        Press(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtPackageName"), [Is].EqualTo("This field is required."))
        C(f, "txtPackageName").Text = "LASIK"
        Press(f, "btn_Add")
        Pick(f, "lvPackageLists", 1, code)
        C(f, "txtPackageName").Text = "LASIK BOTH EYES"
        Press(f, "btn_Edit")
        Assert.That(Value("Select package_name from m_package_list where package_code = '" & code & "'"), [Is].EqualTo("LASIK BOTH EYES"))

        f.TabControl1.SelectedTab = f.TabPage2
        f.cmbPackageNames.Text = "LASIK BOTH EYES"
        C(f, "txtPrice").Text = "25000"
        Press(f, "btnAdd_Package_Price")
        Assert.That(Value("Select price from m_package_price where package_code = '" & code & "'"), [Is].EqualTo(25000))
        Pick(f, "lvPackagePrice", 1, code)
        C(f, "txtPrice").Text = "26000"
        Press(f, "btn_Edit_Package_Price")
        Assert.That(Value("Select price from m_package_price where package_code = '" & code & "'"), [Is].EqualTo(26000))
        Pick(f, "lvPackagePrice", 1, code)
        Press(f, "btn_Delete_Package_Price")
        Assert.That(Query("Select * from m_package_price where package_code = '" & code & "'").Rows.Count, [Is].EqualTo(0))

        f.TabControl1.SelectedTab = f.TabPage1
        Pick(f, "lvPackageLists", 1, code)
        Press(f, "btn_Delete")
        Assert.That(Query("Select * from m_package_list where package_code = '" & code & "'").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully.", "Record Save", "Record updated successfully."}))
    End Sub

End Class
