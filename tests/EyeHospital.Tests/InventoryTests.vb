''' <summary>
''' The pharmacy, lens, frame and miscellaneous stock, price and purchase screens, each driven
''' through its own form as a user runs it. The stock and master rows the screens write
''' (lens list, dioptors, frame and miscellaneous stock) are put in the scratch database as those
''' screens write them.
''' </summary>
Public Class InventoryTests

    ''' <summary>
    ''' Runs before each test so the Insert helpers and screens below start from the database that
    ''' UseScratchDatabase prepares.
    ''' </summary>
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    ''' <summary>
    ''' Runs after each test to close the form it opened.
    ''' </summary>
    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Looks up the form's err1 provider and the named control through Ctl and returns the error
    ''' text set on that control.
    ''' </summary>
    Private Shared Function ErrorOn(ByVal f As Form, ByVal control As String) As String
        Return CType(Ctl(f, "err1"), ErrorProvider).GetError(Ctl(f, control))
    End Function

    ''' <summary>
    ''' One batch of drug X0001: 2 dozen with 12 per unit, so the retail balance is 2 × 12 = 24; the
    ''' dates are stored as month-and-year text, with the expiry month and year also stored
    ''' separately.
    ''' </summary>
    Private Shared Sub AddDrugBatch()
        Insert("t_drugs", "drug_code", "X0001", "drug_name", "Xiidra", "batch_no", "B1", "manufacturer", "NOVARTIS", "uom", "Dozen", "retail_quantity_per_unit", 12,
               "unit_stock_balance", 2, "retail_stock_balance", 24, "alert_value", 5, "mfg_date", "January 2026", "exp_date", "January 2028", "exp_month", "01",
               "exp_year", "2028")
    End Sub

    ''' <summary>
    ''' A dioptor row plus a lens stock row for L001 at 1.5, 2 dozen, so 24 pieces; no m_lens row is
    ''' added here.
    ''' </summary>
    Private Shared Sub AddLensStock()
        Insert("m_lens_diopter", "dioptor", "1.5")
        Insert("t_lens_dioptor_stock", "lens_code", "L001", "lens_name", "Single Vision", "dioptor", "1.5", "uom", "Dozen", "retail_quantity_per_unit", 12,
               "unit_stock_balance", 2, "retail_stock_balance", 24, "alert_value", 1)
    End Sub

    ''' <summary>
    ''' Frames are stocked as a plain piece count (10) with no UOM or per-unit quantity.
    ''' </summary>
    Private Shared Sub AddFrameStock()
        Insert("t_framestocks", "frame_code", "F001", "frame_name", "RAYBAN", "type", "sunglasses", "shape", "Oval", "material", "Metal", "style", "Classic",
               "available_quantity", 10, "alert_value", 2)
    End Sub

    ''' <summary>
    ''' Item EYEOPD01 in Eye OPD Set at 2 dozen, so 2 × 12 = 24 pieces.
    ''' </summary>
    Private Shared Sub AddMiscStock()
        Insert("t_miscellaneous_stock", "item_category", "Eye OPD Set", "serial", 1, "item_code", "EYEOPD01", "item_name", "Slit Lamp", "uom", "Dozen",
               "quantity_per_unit", 12, "unit_stock_bal", 2, "retail_stock_bal", 24, "alert_value", 1)
    End Sub

    ''' <summary>
    ''' Choosing a letter proposes the next code under it, here Z0001 for Z, and the added drug is
    ''' then edited and deleted by that code.
    ''' </summary>
    <Test> Public Sub DrugsList()
        Dim f = Open(Of frmDrugsList)()
        ' The drug list is expected to show 26 rows when the form opens.
        Assert.That(Ctl(f, "lvDrugsList").Items.Count, [Is].EqualTo(26))
        f.cmbAlphabet.Text = "Z"
        Assert.That(f.txtDrugCode.Text, [Is].EqualTo("Z0001"))
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtDrugName"), [Is].EqualTo("This field is required."))
        f.txtDrugName.Text = "Zylet"
        Click(f, "btn_Add")
        Assert.That(Value("Select drug_name from m_druglists where drug_code = 'Z0001'"), [Is].EqualTo("Zylet"))

        ' Cancel is pressed before each PickRow; the edit and delete then act on the row whose
        ' column 3 holds Z0001.
        Click(f, "btn_Cancel")
        PickRow(Ctl(f, "lvDrugsList"), 3, "Z0001")
        f.txtDrugName.Text = "Zylet LE"
        Click(f, "btn_Edit")
        Assert.That(Value("Select drug_name from m_druglists where drug_code = 'Z0001'"), [Is].EqualTo("Zylet LE"))
        Click(f, "btn_Cancel")
        PickRow(Ctl(f, "lvDrugsList"), 3, "Z0001")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from m_druglists where drug_code = 'Z0001'").Rows.Count, [Is].EqualTo(0))
        ' Only the save and the update show a message; the delete adds nothing to Messages.
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' A batch added to drug X0001 takes its UOM and quantity per unit, and its retail balance is
    ''' units × quantity per unit.
    ''' </summary>
    <Test> Public Sub DrugBatches()
        Dim f = Open(Of frmDrugsBatch)()
        f.txtSearchDrugName.Text = "Xiidra"
        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "X0001")
        Assert.That(f.txtDrugName.Text, [Is].EqualTo("Xiidra"))
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtBatchNo"), [Is].EqualTo("This field is required."))
        f.txtBatchNo.Text = "B1"
        Ctl(f, "cmbManufacturer").Text = "NOVARTIS"
        Ctl(f, "cmbUOM").Text = "Dozen"
        f.txtStockBalUOM.Text = "2"
        ' The retail box is recomputed as units are typed: 2 × 12 = 24.
        Assert.That(f.txtStockBalRetail.Text, [Is].EqualTo("24"))
        f.txtAlertValue.Text = "5"
        ' The manufacture date is set two months back and the expiry two years ahead.
        f.dtpMFGDate.Value = Date.Today.AddMonths(-2)
        f.dtpExpDate.Value = Date.Today.AddYears(2)
        Click(f, "btn_Add")
        Dim batch As DataRow = Query("Select * from t_drugs").Rows(0)
        Assert.That({batch("drug_code"), batch("uom"), batch("retail_quantity_per_unit"), batch("retail_stock_balance")}, [Is].EqualTo({"X0001", "Dozen", 12, 24}))

        PickRow(Ctl(f, "lvDrugsList"), 3, "B1")
        f.txtStockBalUOM.Text = "3"
        Click(f, "btn_Edit")
        ' Editing the batch to 3 units gives 3 × 12 = 36 pieces.
        Assert.That(Value("Select retail_stock_balance from t_drugs"), [Is].EqualTo(36))
        PickRow(Ctl(f, "lvDrugsList"), 3, "B1")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' The first price for batch B1 is category 1, with profit per unit and per piece worked out as
    ''' MRP minus cost.
    ''' </summary>
    <Test> Public Sub DrugPrices()
        AddDrugBatch()
        Dim f = Open(Of frmDrugsPrice)()
        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "B1")
        Assert.That(Ctl(f, "cmbUOM").Text, [Is].EqualTo("Dozen"))
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        f.txtCostPerUnit.Text = "100"
        f.txtMRP_per_Unit.Text = "120"
        f.txtRetail_Cost.Text = "9"
        f.txtRetail_MRP.Text = "11"
        Click(f, "btn_Add")
        Dim price As DataRow = Query("Select * from t_drugs_price").Rows(0)
        ' Profit per unit is 120 − 100 = 20 and per piece 11 − 9 = 2; the UOM and 12 come from the
        ' batch.
        Assert.That({price("uom"), price("uom_qty"), price("price_cat"), price("profit_per_unit"), price("profit_per_pcs")}, [Is].EqualTo({"Dozen", 12, 1, 20, 2}))
        Assert.That(Value("Select price_updated from t_drugs"), [Is].EqualTo(1))
        ' Once priced, batch B1 no longer appears in the search list, which the assertion expects
        ' to be empty.
        Assert.That(Ctl(f, "lvSearchDrugsList").Items.Count, [Is].EqualTo(0))

        f.txtSearchDrugCode.Text = "X0001"
        ' Searching X0001 lists its prices; column 7 holds the category, and the edit changes
        ' category 1's MRP in place instead of adding a category.
        PickRow(Ctl(f, "lvDrugsList"), 7, "1")
        f.txtMRP_per_Unit.Text = "130"
        Click(f, "btn_Edit")
        Assert.That(Query("Select price_cat, mrp_per_unit from t_drugs_price").Rows(0).ItemArray, [Is].EqualTo({1, 130}))
        PickRow(Ctl(f, "lvDrugsList"), 7, "1")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' Choosing a package name fills its code, and linking a drug to it stores serial 1 together
    ''' with the instruction.
    ''' </summary>
    <Test> Public Sub DrugsWithPackages()
        Dim f = Open(Of frmDrugsPackages)()
        f.txtSearchDrugCode.Text = "X0001"
        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "X0001")
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "cmbPackage"), [Is].EqualTo("This field is required."))
        Ctl(f, "cmbPackage").Text = "OCT"
        ' OCT is expected to map to package code P003.
        Assert.That(f.txtPackageCode.Text, [Is].EqualTo("P003"))
        f.txtInstruction.Text = "Twice a day"
        Click(f, "btn_Add")
        Assert.That(Query("Select package_code, serial, drug_code, instruction from t_drugs_with_packages").Rows(0).ItemArray, [Is].EqualTo({"P003", 1, "X0001", "Twice a day"}))

        PickRow(Ctl(f, "lvDrugsList"), 4, "X0001")
        f.txtInstruction.Text = "Thrice a day"
        Click(f, "btn_Edit")
        Assert.That(Value("Select instruction from t_drugs_with_packages"), [Is].EqualTo("Thrice a day"))
        PickRow(Ctl(f, "lvDrugsList"), 4, "X0001")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_drugs_with_packages").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' Two lines for the same batch are bought in one save, the second at a new MRP, which adds
    ''' price category 2; a later one-unit purchase paid in part leaves a due.
    ''' </summary>
    <Test> Public Sub PurchaseDrugs()
        AddDrugBatch()
        Insert("t_drugs_price", "drug_code", "X0001", "drug_name", "Xiidra", "batch_no", "B1", "manufacturer", "NOVARTIS", "uom", "Dozen", "uom_qty", 12,
               "price_cat", 1, "cost_per_unit", 100, "mrp_per_unit", 120, "profit_per_unit", 20, "cost_per_pcs", 9, "mrp_per_pcs", 11, "profit_per_pcs", 2)
        Insert("t_drugs_with_packages", "package_code", "P003", "package_name", "OCT", "serial", 1, "drug_code", "X0001", "drug_name", "Xiidra")
        Dim f = Open(Of frmDrugPurchase)()
        ' Listing drugs by package and choosing OCT finds batch B1 through the link inserted
        ' above.
        Ctl(f, "cmbAlphabet").Text = "Drugs Used with Package"
        Ctl(f, "cmbPackages").Text = "OCT"
        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "B1")
        Assert.That(Ctl(f, "txtMRPPerPcs").Text, [Is].EqualTo("11"))
        Ctl(f, "cmbSupplier").Text = "Sample Supplier"
        Click(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtUnitPurchased"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtUnitPurchased").Text = "3"
        ' The new-stock preview is 24 + 3 × 12 = 60.
        Assert.That(Ctl(f, "LK_New_Retail_Stock").Text, [Is].EqualTo("60"))
        Click(f, "btnAdd")
        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "B1")
        Ctl(f, "txtUnitPurchased").Text = "2"
        Ctl(f, "txtMRPPerUnit").Text = "150"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "500"
        Click(f, "btnSave")

        ' 2 + 3 + 2 = 7 units, and 24 + 36 + 24 = 84 pieces; each line writes its own stock entry
        ' row.
        Assert.That(Query("Select unit_stock_balance, retail_stock_balance from t_drugs").Rows(0).ItemArray, [Is].EqualTo({7, 84}))
        Assert.That(Query("Select quantity from t_drugstock_entry").Rows.Count, [Is].EqualTo(2))
        ' Category 2 keeps the UOM quantity and the per-piece MRP of 11, and takes the new unit
        ' MRP 150.
        Assert.That(Query("Select price_cat, uom_qty, mrp_per_unit, mrp_per_pcs from t_drugs_price order by price_cat").Rows(1).ItemArray, [Is].EqualTo({2, 12, 150, 11}))
        ' One register row covers the whole save: 5 units × cost 100 = 500.
        Assert.That(Query("Select item_type, purchase_value from t_purchase_register").Rows(0).ItemArray, [Is].EqualTo({"Drugs", 500}))
        Assert.That(Ctl(f, "lvPurchaseRegister").Items.Count, [Is].EqualTo(1))

        PickRow(Ctl(f, "lvSearchDrugsList"), 3, "B1")
        Ctl(f, "cmbSupplier").Text = "Sample Supplier"
        Ctl(f, "txtUnitPurchased").Text = "1"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "60"
        Click(f, "btnSave")
        ' The second purchase is 1 × 100 = 100 with 60 paid, so due is 100 − 60 = 40.
        Assert.That(Query("Select purchase_value, due from t_purchase_register order by id").Rows(1).ItemArray, [Is].EqualTo({100, 40}))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record Save"}))
    End Sub

    ''' <summary>
    ''' The lens stock screen needs a dioptor before Add; the stock row takes the lens name from the
    ''' master and a retail balance of units × 12.
    ''' </summary>
    <Test> Public Sub LensStock()
        Insert("m_lens", "lens_code", "L001", "lens_name", "Single Vision")
        Insert("m_lens_diopter", "dioptor", "1.5")
        Dim f = Open(Of frmLensStock)()
        PickRow(Ctl(f, "lvSearchLens"), 1, "L001")
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "cmbDioptor"), [Is].EqualTo("This field is required."))
        Ctl(f, "cmbDioptor").Text = "1.5"
        Ctl(f, "cmbUOM").Text = "Dozen"
        Ctl(f, "txtStockBalUOM").Text = "2"
        Ctl(f, "txtAlertValue").Text = "1"
        Click(f, "btn_Add")
        Assert.That(Query("Select lens_name, uom, retail_quantity_per_unit, retail_stock_balance from t_lens_dioptor_stock").Rows(0).ItemArray, [Is].EqualTo({"Single Vision", "Dozen", 12, 24}))

        PickRow(Ctl(f, "lvLensStockList"), 1, "L001")
        Ctl(f, "txtStockBalUOM").Text = "3"
        Click(f, "btn_Edit")
        ' The edit to 3 units gives 3 × 12 = 36.
        Assert.That(Value("Select retail_stock_balance from t_lens_dioptor_stock"), [Is].EqualTo(36))
        PickRow(Ctl(f, "lvLensStockList"), 1, "L001")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_lens_dioptor_stock").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' The price row copies diopter and UOM from the lens stock row, its profit per unit is 650 −
    ''' 500 = 150, and the stock row is flagged as priced.
    ''' </summary>
    <Test> Public Sub LensPrices()
        AddLensStock()
        Dim f = Open(Of frmLensPrice)()
        PickRow(Ctl(f, "lvSearchLensList"), 1, "L001")
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtCostPerUnit").Text = "500"
        Ctl(f, "txtMRP_per_Unit").Text = "650"
        Ctl(f, "txtRetail_Cost").Text = "45"
        Ctl(f, "txtRetail_MRP").Text = "60"
        Click(f, "btn_Add")
        Assert.That(Query("Select diopter, uom, uom_qty, price_cat, profit_per_unit from t_lens_price").Rows(0).ItemArray, [Is].EqualTo({"1.5", "Dozen", 12, 1, 150}))
        Assert.That(Value("Select price_updated from t_lens_dioptor_stock"), [Is].EqualTo(1))

        PickRow(Ctl(f, "lvLensPriceList"), 1, "L001")
        Ctl(f, "txtMRP_per_Unit").Text = "700"
        Click(f, "btn_Edit")
        ' The edit changes the MRP of the same row; the row count is not rechecked until after the
        ' delete.
        Assert.That(Value("Select mrp_per_unit from t_lens_price"), [Is].EqualTo(700))
        PickRow(Ctl(f, "lvLensPriceList"), 1, "L001")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_lens_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' Buying 2 units of the priced lens at the unchanged rate adds to stock and writes an entry
    ''' and a register row, with no new price row.
    ''' </summary>
    <Test> Public Sub PurchaseLens()
        AddLensStock()
        Insert("t_lens_price", "lens_code", "L001", "lens_name", "Single Vision", "diopter", "1.5", "uom", "Dozen", "uom_qty", 12, "price_cat", 1,
               "cost_per_unit", 500, "mrp_per_unit", 650, "profit_per_unit", 150, "cost_per_pcs", 45, "mrp_per_pcs", 60, "profit_per_pcs", 15)
        Dim f = Open(Of frmLensPurchase)()
        PickRow(Ctl(f, "lvSearchLens"), 1, "L001")
        Ctl(f, "cmbSupplier").Text = "Sample Supplier"
        Click(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtUnitPurchased"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtUnitPurchased").Text = "2"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "1000"
        Click(f, "btnSave")

        ' 2 + 2 = 4 units and 24 + 24 = 48 pieces; the entry amount is 2 × 500 = 1000.
        Assert.That(Query("Select unit_stock_balance, retail_stock_balance from t_lens_dioptor_stock").Rows(0).ItemArray, [Is].EqualTo({4, 48}))
        Assert.That(Query("Select quantity_purchased, amount from t_lensstock_entry").Rows(0).ItemArray, [Is].EqualTo({2, 1000}))
        Assert.That(Query("Select * from t_lens_price").Rows.Count, [Is].EqualTo(1))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Lens"))
        Assert.That(Messages, [Is].EqualTo({"Record Save"}))
    End Sub

    ''' <summary>
    ''' Frame prices are per piece, with profit = MRP − cost recomputed whichever box changes last;
    ''' a price row with no stock row leaves the stock box blank.
    ''' </summary>
    <Test> Public Sub FramePrices()
        AddFrameStock()
        Dim f = Open(Of frmFramePrice)()
        PickRow(Ctl(f, "lv_t_framestocks"), 1, "F001")
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerPcs"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtCostPerPcs").Text = "800"
        Ctl(f, "txtMrpPerPcs").Text = "1200"
        Click(f, "btn_Add")
        ' 1200 − 800 = 400.
        Assert.That(Query("Select price_cat, cost_per_pcs, profit_per_pcs from t_frame_price").Rows(0).ItemArray, [Is].EqualTo({1, 800, 400}))
        Assert.That(Value("Select price_updated from t_framestocks"), [Is].EqualTo(1))

        PickRow(Ctl(f, "lv_t_frame_price"), 1, "F001")
        Ctl(f, "txtMrpPerPcs").Text = "1300"
        Click(f, "btn_Edit")
        Assert.That(Value("Select mrp_per_pcs from t_frame_price"), [Is].EqualTo(1300))
        PickRow(Ctl(f, "lv_t_frame_price"), 1, "F001")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_frame_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))

        ' Changing the cost after the MRP recalculates the profit, and that profit is saved.
        PickRow(Ctl(f, "lv_t_framestocks"), 1, "F001")
        Ctl(f, "txtCostPerPcs").Text = "1200"
        Ctl(f, "txtMrpPerPcs").Text = "1500"
        ' Cost 1200 and MRP 1500 give 300; lowering the cost to 1000 must recompute 500, which is
        ' also the value saved.
        Assert.That(Ctl(f, "txtProfitPerPcs").Text, [Is].EqualTo("300"))
        Ctl(f, "txtCostPerPcs").Text = "1000"
        Assert.That(Ctl(f, "txtProfitPerPcs").Text, [Is].EqualTo("500"))
        Click(f, "btn_Add")
        Assert.That(Value("Select profit_per_pcs from t_frame_price"), [Is].EqualTo(500))

        ' A price row whose frame code has no stock row leaves the stock balance blank.
        Insert("t_frame_price", "frame_code", "F999", "frame_name", "OAKLEY", "price_cat", 1, "cost_per_pcs", 800, "mrp_per_pcs", 1200, "profit_per_pcs", 400)
        Click(f, "btn_Refresh")
        ' F001 is picked first so the stock box holds its balance; picking F999 must then clear
        ' it, since F999 has no stock row.
        PickRow(Ctl(f, "lv_t_frame_price"), 1, "F001")
        PickRow(Ctl(f, "lv_t_frame_price"), 1, "F999")
        Assert.That(Ctl(f, "txt_Retail_Stock_Bal").Text, [Is].EqualTo(""))
        Assert.That(Errors, [Is].Empty)
    End Sub

    ''' <summary>
    ''' The rate is taken from category 1's cost, an MRP that differs from the priced one adds
    ''' category 2, and each save numbers its register row and restarts the entry serials.
    ''' </summary>
    <Test> Public Sub PurchaseFrames()
        AddFrameStock()
        Insert("t_frame_price", "frame_code", "F001", "frame_name", "RAYBAN", "price_cat", 1, "cost_per_pcs", 800, "mrp_per_pcs", 1200, "profit_per_pcs", 400)
        Dim f = Open(Of frmFramePurchase)()
        ' The supplier combo is expected to hold exactly two items.
        Assert.That(Ctl(f, "cmbSupplierName").Items.Count, [Is].EqualTo(2))
        PickRow(Ctl(f, "lvSearchFrames"), 1, "F001")
        Assert.That(Ctl(f, "txtRate").Text, [Is].EqualTo("800"))
        Ctl(f, "cmbSupplierName").Text = "Sample Supplier"
        Click(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtQuantity"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtQuantity").Text = "2"
        ' 1250 differs from category 1's MRP of 1200, so saving adds price category 2.
        Ctl(f, "txtMrp").Text = "1250"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "1600"
        Click(f, "btnSave")

        ' 10 + 2 = 12 frames, and the entry total is 2 × 800 = 1600.
        Assert.That(Value("Select available_quantity from t_framestocks"), [Is].EqualTo(12))
        Assert.That(Query("Select quantity, total from t_framestock_entry").Rows(0).ItemArray, [Is].EqualTo({2, 1600}))
        Assert.That(Query("Select price_cat, mrp_per_pcs from t_frame_price where price_cat = 2").Rows(0).ItemArray, [Is].EqualTo({2, 1250}))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Frame"))
        Assert.That(Ctl(f, "lvPurchaseRegister").Items.Count, [Is].EqualTo(1))

        PickRow(Ctl(f, "lvSearchFrames"), 1, "F001")
        Ctl(f, "cmbSupplierName").Text = "Sample Supplier"
        Ctl(f, "txtQuantity").Text = "1"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "800"
        Click(f, "btnSave")
        ' The second save is register serial 2 with 1 × 800 = 800.
        Assert.That(Query("Select serial, purchase_value from t_purchase_register order by id").Rows(1).ItemArray, [Is].EqualTo({2, 800}))
        ' Style 106 of CONVERT gives dd mon yyyy text, compared with .NET's dd MMM yyyy; the
        ' second entry row has serial 1 because it is the first line of its own purchase.
        Assert.That(Query("Select serial, CONVERT(nvarchar(15), purchase_date, 106) from t_framestock_entry order by id").Rows(1).ItemArray, [Is].EqualTo({1, Date.Today.ToString("dd MMM yyyy")}))
        Ctl(f, "txtAmountPaid").Text = "5"
        ' Cancel must clear the amount paid, and btn_close must dispose the form.
        Click(f, "btn_Cancel")
        Assert.That(Ctl(f, "txtAmountPaid").Text, [Is].EqualTo(""))
        Click(f, "btn_close")
        Assert.That(f.IsDisposed, [Is].True)
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record Save"}))
    End Sub

    ''' <summary>
    ''' Groups and their items are added, edited and deleted; renaming a group keeps its allow_sale
    ''' value and its items under the new name.
    ''' </summary>
    <Test> Public Sub MiscellaneousGroupsAndItems()
        Dim f = Open(Of frmMiscellenious)()
        Click(f, "btn_G_Add")
        Assert.That(ErrorOn(f, "txtGroupName"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtGroupName").Text = "Contact Lens Kit"
        Ctl(f, "cmbAllowSale").Text = "Yes"
        Click(f, "btn_G_Add")
        Assert.That(Value("Select allow_sale from m_miscellaneous_group where group_name = 'Contact Lens Kit'"), [Is].EqualTo("Yes"))

        Click(f, "btn_Add")
        ' An item with no group chosen must be refused with the required error on the group combo.
        Assert.That(ErrorOn(f, "cmbGroupName"), [Is].EqualTo("This field is required."))
        Ctl(f, "cmbGroupName").Text = "Contact Lens Kit"
        Ctl(f, "txtItemCode").Text = "CLK01"
        Ctl(f, "txtItemName").Text = "Lens Case"
        Click(f, "btn_Add")
        ' The first item in a new group gets serial 1.
        Assert.That(Query("Select group_name, serial from m_miscellaneous_items where item_code = 'CLK01'").Rows(0).ItemArray, [Is].EqualTo({"Contact Lens Kit", 1}))
        Click(f, "btn_Cancel")
        PickRow(Ctl(f, "lstGroupItems"), 3, "CLK01")
        Ctl(f, "txtItemName").Text = "Lens Case Blue"
        Click(f, "btn_Edit")
        Assert.That(Value("Select item_name from m_miscellaneous_items where item_code = 'CLK01'"), [Is].EqualTo("Lens Case Blue"))
        Click(f, "btn_Cancel")
        PickRow(Ctl(f, "lstGroupItems"), 3, "CLK01")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from m_miscellaneous_items where item_code = 'CLK01'").Rows.Count, [Is].EqualTo(0))

        ' An item is put in directly, so the rename below can be checked against an existing
        ' member.
        Insert("m_miscellaneous_items", "group_name", "Contact Lens Kit", "serial", 1, "item_code", "CLK02", "item_name", "Lens Tweezer")
        PickRow(Ctl(f, "lstGropNames"), 1, "Contact Lens Kit")
        Ctl(f, "txtGroupName").Text = "Contact Lens Kits"
        Click(f, "btn_G_Edit")
        Assert.That(Value("Select allow_sale from m_miscellaneous_group where group_name = 'Contact Lens Kits'"), [Is].EqualTo("Yes"))
        Ctl(f, "cmbGroupName").Text = "Contact Lens Kits"
        Assert.That(Ctl(f, "cmbGroupName").Text, [Is].EqualTo("Contact Lens Kits"))
        ' After the rename, choosing the new name still lists CLK02, so its items followed the
        ' group.
        Assert.That(Listed(Ctl(f, "lstGroupItems"), 3, "CLK02"), [Is].True)
        PickRow(Ctl(f, "lstGropNames"), 1, "Contact Lens Kits")
        Click(f, "btn_G_Delete")
        ' The like pattern covers both the old and the new group name, so neither may remain after
        ' the delete.
        Assert.That(Query("Select * from m_miscellaneous_group where group_name like 'Contact Lens Kit%'").Rows.Count, [Is].EqualTo(0))
        ' Texts arrive in this order: group save, item save, item update, group update; the
        ' deletes add none.
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record Save", "Record updated successfully.", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' Choosing a category and an item prices it per unit and per piece, taking the UOM and its
    ''' quantity from the stock row.
    ''' </summary>
    <Test> Public Sub MiscellaneousPrices()
        AddMiscStock()
        Dim f = Open(Of frmMiscelleniousPrice)()
        Ctl(f, "cmbS_ItemCategory").Text = "Eye OPD Set"
        PickRow(Ctl(f, "lstGroupItems"), 3, "EYEOPD01")
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtCostPerUnit"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtCostPerUnit").Text = "100"
        Ctl(f, "txtMrpPerUnit").Text = "150"
        Ctl(f, "txtCostPerPcs").Text = "10"
        Ctl(f, "txtMrpPerPcs").Text = "15"
        Click(f, "btn_Add")
        ' 150 − 100 = 50 per unit and 15 − 10 = 5 per piece; Dozen and 12 come from the inserted
        ' stock row.
        Assert.That(Query("Select uom, uom_quantity, price_cat, profit_per_unit, profit_per_pcs from t_miscellaneous_price").Rows(0).ItemArray, [Is].EqualTo({"Dozen", 12, 1, 50, 5}))

        ' Column 2 of the price list holds the item code.
        PickRow(Ctl(f, "lv_t_miscellaneous_price"), 2, "EYEOPD01")
        Ctl(f, "txtMrpPerUnit").Text = "160"
        Click(f, "btn_Edit")
        Assert.That(Value("Select mrp_per_unit from t_miscellaneous_price"), [Is].EqualTo(160))
        PickRow(Ctl(f, "lv_t_miscellaneous_price"), 2, "EYEOPD01")
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from t_miscellaneous_price").Rows.Count, [Is].EqualTo(0))
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully."}))
    End Sub

    ''' <summary>
    ''' Two purchases at the category 1 cost add to stock and to the register; Cancel clears the
    ''' amount and btn_close disposes the form.
    ''' </summary>
    <Test> Public Sub PurchaseMiscellaneousItems()
        AddMiscStock()
        Insert("t_miscellaneous_price", "item_category", "Eye OPD Set", "item_code", "EYEOPD01", "item_name", "Slit Lamp", "uom", "Dozen", "uom_quantity", 12,
               "price_cat", 1, "cost_per_unit", 100, "mrp_per_unit", 150, "profit_per_unit", 50, "cost_per_pcs", 10, "mrp_per_pcs", 15, "profit_per_pcs", 5)
        Dim f = Open(Of frmMiscPurchase)()
        Ctl(f, "cmbS_Category").Text = "Eye OPD Set"
        PickRow(Ctl(f, "lstGroupItems"), 3, "EYEOPD01")
        Ctl(f, "cmbSupplierName").Text = "Sample Supplier"
        Click(f, "btnAdd")
        Assert.That(ErrorOn(f, "txtQuantity"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtQuantity").Text = "2"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "200"
        Click(f, "btnSave")

        ' 2 + 2 = 4 units and 24 + 2 × 12 = 48 pieces; the line amount is 2 × 100 = 200.
        Assert.That(Query("Select unit_stock_bal, retail_stock_bal from t_miscellaneous_stock").Rows(0).ItemArray, [Is].EqualTo({4, 48}))
        Assert.That(Query("Select uom_qty, quantity, amount from t_purchase_miscellaneous_items").Rows(0).ItemArray, [Is].EqualTo({12, 2, 200}))
        Assert.That(Query("Select * from t_miscellaneous_price").Rows.Count, [Is].EqualTo(1))
        Assert.That(Value("Select item_type from t_purchase_register"), [Is].EqualTo("Miscellaneous"))

        Ctl(f, "cmbS_Category").Text = "Eye OPD Set"
        PickRow(Ctl(f, "lstGroupItems"), 3, "EYEOPD01")
        Ctl(f, "cmbSupplierName").Text = "Sample Supplier"
        Ctl(f, "txtQuantity").Text = "1"
        Click(f, "btnAdd")
        Ctl(f, "txtAmountPaid").Text = "100"
        Click(f, "btnSave")
        ' The second save is register serial 2 with 1 × 100 = 100.
        Assert.That(Query("Select serial, purchase_value from t_purchase_register order by id").Rows(1).ItemArray, [Is].EqualTo({2, 100}))
        Ctl(f, "txtAmountPaid").Text = "5"
        Click(f, "btn_Cancel")
        Assert.That(Ctl(f, "txtAmountPaid").Text, [Is].EqualTo(""))
        Click(f, "btn_close")
        Assert.That(f.IsDisposed, [Is].True)
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record Save"}))
    End Sub

    ''' <summary>
    ''' The package code is read from the form before Add and used for every later lookup, so the
    ''' test follows whatever code the screen proposes.
    ''' </summary>
    <Test> Public Sub PackageListAndPrices()
        Dim f = Open(Of frmPackageList)()
        Dim code As String = Ctl(f, "txtPackageCode").Text
        Click(f, "btn_Add")
        Assert.That(ErrorOn(f, "txtPackageName"), [Is].EqualTo("This field is required."))
        Ctl(f, "txtPackageName").Text = "LASIK"
        Click(f, "btn_Add")
        PickRow(Ctl(f, "lvPackageLists"), 1, code)
        Ctl(f, "txtPackageName").Text = "LASIK BOTH EYES"
        Click(f, "btn_Edit")
        Assert.That(Value("Select package_name from m_package_list where package_code = '" & code & "'"), [Is].EqualTo("LASIK BOTH EYES"))

        f.TabControl1.SelectedTab = f.TabPage2
        ' The price tab takes the package by its current name, so the renamed package must be
        ' offered under LASIK BOTH EYES.
        f.cmbPackageNames.Text = "LASIK BOTH EYES"
        Ctl(f, "txtPrice").Text = "25000"
        Click(f, "btnAdd_Package_Price")
        Assert.That(Value("Select price from m_package_price where package_code = '" & code & "'"), [Is].EqualTo(25000))
        PickRow(Ctl(f, "lvPackagePrice"), 1, code)
        Ctl(f, "txtPrice").Text = "26000"
        Click(f, "btn_Edit_Package_Price")
        Assert.That(Value("Select price from m_package_price where package_code = '" & code & "'"), [Is].EqualTo(26000))
        PickRow(Ctl(f, "lvPackagePrice"), 1, code)
        Click(f, "btn_Delete_Package_Price")
        Assert.That(Query("Select * from m_package_price where package_code = '" & code & "'").Rows.Count, [Is].EqualTo(0))
        ' P019 already has a price row, and editing it must keep its code and name while changing
        ' only the price.
        PickRow(Ctl(f, "lvPackagePrice"), 1, "P019")
        Ctl(f, "txtPrice").Text = "33000"
        Click(f, "btn_Edit_Package_Price")
        Assert.That(Query("Select package_code, package_name from m_package_price where price = 33000").Rows(0).ItemArray, [Is].EqualTo({"P019", "MICS WITH ALCON ultraSert uv IOL LENS"}))

        f.TabControl1.SelectedTab = f.TabPage1
        PickRow(Ctl(f, "lvPackageLists"), 1, code)
        Click(f, "btn_Delete")
        Assert.That(Query("Select * from m_package_list where package_code = '" & code & "'").Rows.Count, [Is].EqualTo(0))
        ' Package save, package update, price save, price update, and the P019 update; neither
        ' delete adds a message.
        Assert.That(Messages, [Is].EqualTo({"Record Save", "Record updated successfully.", "Record Save", "Record updated successfully.", "Record updated successfully."}))
    End Sub

End Class
