''' <summary>
''' The inventory screens (lens list and dioptors, frame names, filters and stock,
''' miscellaneous stock), each through its own form, and the chains they feed: stock, price and
''' purchase of a lens, a frame and a miscellaneous item on the existing screens.
''' </summary>
<TestFixture>
Public Class InventoryStockTests

    ''' <summary>
    ''' The error text the screens put on an empty required field; every validation check in this
    ''' fixture compares against it.
    ''' </summary>
    Private Const Required As String = "This field is required."

    <SetUp>
    Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseForms()
    End Sub

#Region "Driving the forms"
    ''' <summary>
    ''' FindStringExact returns -1 when no item matches, and the assertion also rejects index 0, so
    ''' the text must be a real entry after the combo's first item.
    ''' </summary>
    Private Shared Sub Choose(ByVal cmb As ComboBox, ByVal text As String)
        cmb.SelectedIndex = cmb.FindStringExact(text)
        Assert.That(cmb.SelectedIndex, Iz.GreaterThan(0), text & " offered in " & cmb.Name)
        ' Lets the selection's handlers and any queued UI work finish before the next step reads
        ' the form.
        Pump()
    End Sub

    ''' <summary>The code-and-name screens: list, propose a code, refuse an empty name, add, edit, delete.</summary>
    Private Shared Sub CheckCodeAndName(ByVal f As Form, ByVal code As TextBox, ByVal name As TextBox, ByVal lv As ListView, ByVal err1 As ErrorProvider,
                                        ByVal table As String, ByVal nameColumn As String, ByVal proposed As String)
        ' Shared by the lens list and frame name screens, which both have a code box, a name box,
        ' a list and err1.
        f.Show()
        Pump()
        ' The list must show every table row when the form opens, and the code box must hold the
        ' code the caller expects to be proposed.
        Dim before As Integer = Count("select * from " & table)
        Assert.That(lv.Items.Count, Iz.EqualTo(before), "rows listed")
        Assert.That(code.Text, Iz.EqualTo(proposed), "next code proposed")

        ' Add with an empty name must set the required error and write nothing.
        Click(f, "btn_Add")
        Assert.That(err1.GetError(name), Iz.EqualTo(Required))
        Assert.That(Count("select * from " & table), Iz.EqualTo(before), "nothing saved")

        name.Text = "Test Item"
        Click(f, "btn_Add")
        Assert.That(Count("select * from " & table & " where " & nameColumn & " = 'Test Item'"), Iz.EqualTo(1))
        ' Column 1 of the list holds the code, so the new row is found under the proposed code.
        Assert.That(Listed(lv, 1, proposed), Iz.True)

        ' Picking the row loads it for editing; Edit must rename it in place, leaving one row more
        ' than at the start.
        PickRow(lv, 1, proposed)
        name.Text = "Test Item Changed"
        Click(f, "btn_Edit")
        Assert.That(Count("select * from " & table & " where " & nameColumn & " = 'Test Item Changed'"), Iz.EqualTo(1))
        Assert.That(Count("select * from " & table), Iz.EqualTo(before + 1))

        ' Delete takes the count back to the start and removes the row from the list.
        PickRow(lv, 1, proposed)
        Click(f, "btn_Delete")
        Assert.That(Count("select * from " & table), Iz.EqualTo(before))
        Assert.That(Listed(lv, 1, proposed), Iz.False)
        Assert.That(Errors, Iz.Empty)
    End Sub
    ''' <summary>No handler failed and no message box told of an error.</summary>
    Private Shared Sub NoFailures()
        Assert.That(Errors, Iz.Empty)
        Assert.That(Messages.Where(Function(m) m <> "Record Save" AndAlso m <> "Record updated successfully."), Iz.Empty)
    End Sub
#End Region

#Region "The screens"
    ''' <summary>
    ''' The lens list screen is expected to propose L001 as the code of the next lens.
    ''' </summary>
    <Test> Public Sub LensListMaintainsLenses()
        Dim f As New frmLenseList
        CheckCodeAndName(f, f.txtLensCode, f.txtLensName, f.lv_m_lens, f.err1, "m_lens", "lens_name", "L001")
    End Sub

    ''' <summary>
    ''' The frame name screen is expected to propose F006 as the next frame code.
    ''' </summary>
    <Test> Public Sub AddFrameMaintainsFrameNames()
        Dim f As New frmAddFrame
        CheckCodeAndName(f, f.txtFrameCode, f.txtFrameName, f.lv_m_frame_names, f.err1, "m_frame_names", "frame_name", "F006")
    End Sub

    ''' <summary>
    ''' The dioptor screen has no code box, so it is checked step by step: empty list, required
    ''' error, add, edit and delete.
    ''' </summary>
    <Test> Public Sub LensDioptorMaintainsDioptors()
        Dim f As New frmLenseDioptor
        f.Show()
        Pump()
        Assert.That(f.lv_m_lens_diopter.Items.Count, Iz.EqualTo(0))
        Click(f, "btn_Add")
        Assert.That(f.err1.GetError(f.txtDioptor), Iz.EqualTo(Required))

        f.txtDioptor.Text = "-1.25"
        Click(f, "btn_Add")
        ' The value reads back as the string "-1.25", so the dioptor is kept exactly as typed,
        ' sign and decimals included.
        Assert.That(Value("select dioptor from m_lens_diopter"), Iz.EqualTo("-1.25"))
        PickRow(f.lv_m_lens_diopter, 1, "-1.25")
        f.txtDioptor.Text = "-1.5"
        Click(f, "btn_Edit")
        Assert.That(Value("select dioptor from m_lens_diopter"), Iz.EqualTo("-1.5"))
        PickRow(f.lv_m_lens_diopter, 1, "-1.5")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from m_lens_diopter"), Iz.EqualTo(0))
        Assert.That(Errors, Iz.Empty)
    End Sub

    ''' <summary>
    ''' Choosing a filter narrows the list to that filter's values, and Add, Edit and Delete work on
    ''' values under the chosen filter.
    ''' </summary>
    <Test> Public Sub FrameFilterMaintainsValuesOfAFilter()
        Dim f As New frmFrameFilter
        f.Show()
        Pump()
        Assert.That(f.lv_m_frame_filter.Items.Count, Iz.EqualTo(Count("select * from m_frame_filter")), "all filters listed")
        Choose(f.cmbFilter, "Style")
        ' The list must shrink to the Style rows alone once Style is chosen.
        Assert.That(f.lv_m_frame_filter.Items.Count, Iz.EqualTo(Count("select * from m_frame_filter where filter = 'Style'")), "one filter listed")

        Click(f, "btn_Add")
        Assert.That(f.err1.GetError(f.txtFilterValue), Iz.EqualTo(Required))

        f.txtFilterValue.Text = "Semi Rimless"
        Click(f, "btn_Add")
        Assert.That(Count("select * from m_frame_filter where filter = 'Style' and filter_value = 'Semi Rimless'"), Iz.EqualTo(1))
        ' The combo keeps Style after Add, so another value can follow without choosing the filter
        ' again.
        Assert.That(f.cmbFilter.Text, Iz.EqualTo("Style"), "filter kept for the next value")
        Assert.That(Listed(f.lv_m_frame_filter, 2, "Semi Rimless"), Iz.True)

        ' Column 2 holds the value; the edit must replace Semi Rimless, not add a second row
        ' beside it.
        PickRow(f.lv_m_frame_filter, 2, "Semi Rimless")
        f.txtFilterValue.Text = "Wire Rim"
        Click(f, "btn_Edit")
        Assert.That(Count("select * from m_frame_filter where filter = 'Style' and filter_value = 'Wire Rim'"), Iz.EqualTo(1))
        Assert.That(Count("select * from m_frame_filter where filter_value = 'Semi Rimless'"), Iz.EqualTo(0))

        PickRow(f.lv_m_frame_filter, 2, "Wire Rim")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from m_frame_filter where filter_value = 'Wire Rim'"), Iz.EqualTo(0))
        Assert.That(Errors, Iz.Empty)
    End Sub

    ''' <summary>
    ''' Searching by code F002 fills the frame name from the frame master, and the stock row keeps
    ''' the chosen type along with the quantity.
    ''' </summary>
    <Test> Public Sub FrameStockListsAddsEditsAndDeletes()
        Dim f As New frmFrameStock
        f.Show()
        Pump()
        f.txtSearchFrameCode.Text = "F002"
        Pump()
        PickRow(f.lvSearchFrames, 1, "F002")
        Assert.That(f.txtFrameName.Text, Iz.EqualTo("RAY-BAN RB3025"))
        Choose(f.cmbFrameType, "eyeglasses")
        ' The first Style value in name order is used, so the test works with whatever Style
        ' values the table holds.
        Choose(f.cmbStyle, Query("select filter_value from m_frame_filter where filter = 'Style' order by filter_value").Rows(0)(0))
        f.txtAlertValue.Text = "2"
        Click(f, "btn_Add")
        ' Type, style and alert are set but the quantity is blank, so Add must refuse and save
        ' nothing.
        Assert.That(f.err1.GetError(f.txtAvailableQty), Iz.EqualTo(Required))
        Assert.That(Count("select * from t_framestocks"), Iz.EqualTo(0))

        f.txtAvailableQty.Text = "12"
        Click(f, "btn_Add")
        Dim row As DataRow = Query("select * from t_framestocks").Rows(0)
        Assert.That(row("frame_code"), Iz.EqualTo("F002"))
        Assert.That(row("type"), Iz.EqualTo("eyeglasses"))
        Assert.That(row("available_quantity"), Iz.EqualTo(12))
        ' price_updated stays NULL until the frame price screen saves a price (see the frame chain
        ' test, where it becomes 1).
        Assert.That(row("price_updated"), Iz.EqualTo(DBNull.Value), "price not set yet")
        Assert.That(Listed(f.lv_t_framestocks, 1, "F002"), Iz.True)

        PickRow(f.lv_t_framestocks, 1, "F002")
        ' Picking a saved row reloads its type into the combo before the quantity is changed.
        Assert.That(f.cmbFrameType.Text, Iz.EqualTo("eyeglasses"))
        f.txtAvailableQty.Text = "15"
        Click(f, "btn_Edit")
        Assert.That(Value("select available_quantity from t_framestocks"), Iz.EqualTo(15))
        PickRow(f.lv_t_framestocks, 1, "F002")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from t_framestocks"), Iz.EqualTo(0))
        Assert.That(Errors, Iz.Empty)
    End Sub

    ''' <summary>
    ''' An item picked from a category's item list carries its category, serial and code into the
    ''' stock row, and the retail balance is units times the UOM's quantity.
    ''' </summary>
    <Test> Public Sub MiscelleniousStockEntersItemsOfACategory()
        Dim f As New frmMiscelleniousStock
        f.Show()
        Pump()
        Choose(f.cmbS_Category, "Eye OPD Set")
        ' Column 3 of the group item list holds the item code; EYEOPD03 has serial 3, which the
        ' saved row must keep.
        PickRow(f.lstGroupItems, 3, "EYEOPD03")
        Assert.That(f.txtCategory.Text, Iz.EqualTo("Eye OPD Set"))
        Assert.That(f.txtItemName.Text, Iz.EqualTo("Applanation Tonometer"))
        Choose(f.cmbUOM, "Dozen")
        f.txtStockBalUOM.Text = "5"
        ' The retail balance is worked out as the unit count is typed: 5 units × 12 per dozen =
        ' 60.
        Assert.That(f.txtStockBalRetail.Text, Iz.EqualTo("60"), "5 dozen")
        Click(f, "btn_Add")
        ' Everything but the alert value is filled, so the required error lands on that box alone.
        Assert.That(f.err1.GetError(f.txtAlertValue), Iz.EqualTo(Required))
        Assert.That(Count("select * from t_miscellaneous_stock"), Iz.EqualTo(0))

        f.txtAlertValue.Text = "10"
        Click(f, "btn_Add")
        Dim row As DataRow = Query("select * from t_miscellaneous_stock").Rows(0)
        Assert.That(row("item_category"), Iz.EqualTo("Eye OPD Set"))
        Assert.That(row("serial"), Iz.EqualTo(3))
        Assert.That(row("item_code"), Iz.EqualTo("EYEOPD03"))
        Assert.That(row("uom"), Iz.EqualTo("Dozen"))
        ' Dozen is saved as 12 per unit, and the retail balance as 60.
        Assert.That(row("quantity_per_unit"), Iz.EqualTo(12))
        Assert.That(row("retail_stock_bal"), Iz.EqualTo(60))
        Assert.That(Listed(f.lv_t_miscellaneous_stock, 3, "EYEOPD03"), Iz.True)

        PickRow(f.lv_t_miscellaneous_stock, 3, "EYEOPD03")
        Assert.That(f.cmbUOM.Text, Iz.EqualTo("Dozen"))
        f.txtStockBalUOM.Text = "6"
        Click(f, "btn_Edit")
        ' Editing to 6 units recomputes the retail balance: 6 × 12 = 72.
        Assert.That(Value("select retail_stock_bal from t_miscellaneous_stock"), Iz.EqualTo(72))
        PickRow(f.lv_t_miscellaneous_stock, 3, "EYEOPD03")
        Click(f, "btn_Delete")
        Assert.That(Count("select * from t_miscellaneous_stock"), Iz.EqualTo(0))
        Assert.That(Errors, Iz.Empty)
    End Sub
#End Region

#Region "The chains they feed"
    ''' <summary>
    ''' A lens and dioptor made on their own screens flow into stock, then price, then purchase;
    ''' each step reads the rows the previous screen wrote.
    ''' </summary>
    <Test> Public Sub LensWithDioptorGetsStockPriceAndIsBought()
        Dim lens As New frmLenseList
        lens.Show()
        Pump()
        lens.txtLensName.Text = "Bifocal Kryptok"
        ' The first lens added here takes code L001, which the later screens search for.
        Click(lens, "btn_Add")
        Dim dioptor As New frmLenseDioptor
        dioptor.Show()
        Pump()
        dioptor.txtDioptor.Text = "2.5"
        Click(dioptor, "btn_Add")

        Dim stock As New frmLensStock
        stock.Show()
        Pump()
        ' Picking L001 from the stock screen's search list carries the lens name into the stock
        ' row.
        PickRow(Ctl(stock, "lvSearchLens"), 1, "L001")
        Choose(Ctl(stock, "cmbDioptor"), "2.5")
        Choose(Ctl(stock, "cmbUOM"), "Dozen")
        stock.txtStockBalUOM.Text = "4"
        stock.txtAlertValue.Text = "1"
        Click(stock, "btn_Add")
        Dim row As DataRow = Query("select * from t_lens_dioptor_stock").Rows(0)
        Assert.That(row("lens_name"), Iz.EqualTo("Bifocal Kryptok"))
        Assert.That(row("retail_quantity_per_unit"), Iz.EqualTo(12))
        ' 4 dozen gives 4 × 12 = 48 pieces.
        Assert.That(row("retail_stock_balance"), Iz.EqualTo(48))

        Dim price As New frmLensPrice
        price.Show()
        Pump()
        PickRow(Ctl(price, "lvSearchLensList"), 1, "L001")
        price.txtCostPerUnit.Text = "600"
        price.txtMRP_per_Unit.Text = "900"
        price.txtRetail_Cost.Text = "50"
        price.txtRetail_MRP.Text = "75"
        ' The first price for the lens becomes price category 1 and copies the dioptor and the UOM
        ' quantity from stock.
        Click(price, "btn_Add")
        row = Query("select * from t_lens_price").Rows(0)
        Assert.That(row("diopter"), Iz.EqualTo("2.5"))
        Assert.That(row("uom_qty"), Iz.EqualTo(12))
        Assert.That(row("price_cat"), Iz.EqualTo(1))
        ' Saving a price flags the stock row with price_updated = 1.
        Assert.That(Value("select price_updated from t_lens_dioptor_stock"), Iz.EqualTo(1))

        Dim buy As New frmLensPurchase
        buy.Show()
        Pump()
        PickRow(Ctl(buy, "lvSearchLens"), 1, "L001")
        ' The purchase screen offers category 1's cost per unit as the rate.
        Assert.That(buy.txtRatePerUnit.Text, Iz.EqualTo("600"), "price category 1 offered")
        Choose(Ctl(buy, "cmbSupplier"), "Sample Supplier")
        buy.txtUnitPurchased.Text = "3"
        Click(buy, "btnAdd")
        buy.txtAmountPaid.Text = "1800"
        Click(buy, "btnSave")
        row = Query("select * from t_lens_dioptor_stock").Rows(0)
        ' 4 units in stock plus 3 bought gives 7, and the retail balance rises by 3 × 12 = 36 to
        ' 84.
        Assert.That(row("unit_stock_balance"), Iz.EqualTo(7))
        Assert.That(row("retail_stock_balance"), Iz.EqualTo(84), "3 dozen more")
        Assert.That(Value("select quantity_purchased from t_lensstock_entry where lens_code = 'L001'"), Iz.EqualTo(3))
        ' The purchase value is 3 units × 600 = 1800, equal to the amount paid.
        Assert.That(Value("select purchase_value from t_purchase_register where item_type = 'Lens'"), Iz.EqualTo(1800))
        ' The rate was left at the offered price, so no second price category is created.
        Assert.That(Count("select * from t_lens_price"), Iz.EqualTo(1), "same price, no new category")
        NoFailures()
    End Sub

    ''' <summary>
    ''' A new frame name, stocked and priced, is bought at its category 1 cost, and stock, the entry
    ''' row and the purchase register all reflect the purchase.
    ''' </summary>
    <Test> Public Sub FrameGetsStockPriceAndIsBought()
        Dim frame As New frmAddFrame
        frame.Show()
        Pump()
        frame.txtFrameName.Text = "Titan Eye+ T100"
        Click(frame, "btn_Add")

        Dim stock As New frmFrameStock
        stock.Show()
        Pump()
        PickRow(stock.lvSearchFrames, 1, "F006")
        Choose(stock.cmbFrameType, "eyeglasses")
        stock.txtAvailableQty.Text = "10"
        stock.txtAlertValue.Text = "2"
        Click(stock, "btn_Add")

        Dim price As New frmFramePrice
        price.Show()
        Pump()
        PickRow(Ctl(price, "lv_t_framestocks"), 1, "F006")
        ' The price screen shows the stocked quantity of 10 as the retail stock balance.
        Assert.That(price.txt_Retail_Stock_Bal.Text, Iz.EqualTo("10"))
        price.txtCostPerPcs.Text = "1200"
        price.txtMrpPerPcs.Text = "1500"
        Click(price, "btn_Add")
        ' Profit per piece is MRP minus cost: 1500 − 1200 = 300.
        Assert.That(Value("select profit_per_pcs from t_frame_price where frame_code = 'F006' and price_cat = 1"), Iz.EqualTo(300))
        Assert.That(Value("select price_updated from t_framestocks"), Iz.EqualTo(1))

        Dim buy As New frmFramePurchase
        buy.Show()
        Pump()
        PickRow(Ctl(buy, "lvSearchFrames"), 1, "F006")
        Assert.That(buy.txtRate.Text, Iz.EqualTo("1200"), "price category 1 offered")
        Choose(Ctl(buy, "cmbSupplierName"), "Sample Supplier")
        buy.txtQuantity.Text = "4"
        Click(buy, "btnAdd")
        buy.txtAmountPaid.Text = "4800"
        Click(buy, "btnSave")
        ' 10 in stock plus 4 bought gives 14; the entry total and register value are 4 × 1200 =
        ' 4800.
        Assert.That(Value("select available_quantity from t_framestocks"), Iz.EqualTo(14))
        Assert.That(Value("select total from t_framestock_entry where frame_code = 'F006'"), Iz.EqualTo(4800))
        Assert.That(Value("select purchase_value from t_purchase_register where item_type = 'Frame'"), Iz.EqualTo(4800))
        Assert.That(Count("select * from t_frame_price"), Iz.EqualTo(1), "same price, no new category")
        NoFailures()
    End Sub

    ''' <summary>
    ''' A miscellaneous item is stocked in dozens, priced, and bought, and its balances grow by
    ''' whole units and by units × 12.
    ''' </summary>
    <Test> Public Sub MiscelleniousItemGetsStockPriceAndIsBought()
        Dim stock As New frmMiscelleniousStock
        stock.Show()
        Pump()
        Choose(stock.cmbS_Category, "Eye OPD Set")
        PickRow(stock.lstGroupItems, 3, "EYEOPD05")
        Choose(stock.cmbUOM, "Dozen")
        stock.txtStockBalUOM.Text = "2"
        stock.txtAlertValue.Text = "1"
        Click(stock, "btn_Add")

        Dim price As New frmMiscelleniousPrice
        price.Show()
        Pump()
        Choose(price.cmbS_ItemCategory, "Eye OPD Set")
        PickRow(Ctl(price, "lstGroupItems"), 3, "EYEOPD05")
        ' 2 dozen stocked shows on the price screen as 2 × 12 = 24 pieces.
        Assert.That(price.txt_Retail_Stock_Bal.Text, Iz.EqualTo("24"))
        price.txtCostPerUnit.Text = "240"
        price.txtMrpPerUnit.Text = "360"
        price.txtCostPerPcs.Text = "20"
        price.txtMrpPerPcs.Text = "30"
        Click(price, "btn_Add")
        Dim row As DataRow = Query("select * from t_miscellaneous_price").Rows(0)
        Assert.That(row("item_code"), Iz.EqualTo("EYEOPD05"))
        Assert.That(row("uom_quantity"), Iz.EqualTo(12))
        ' The first price is category 1 and takes the UOM quantity 12 from the stock row.
        Assert.That(row("price_cat"), Iz.EqualTo(1))

        Dim buy As New frmMiscPurchase
        buy.Show()
        Pump()
        Choose(Ctl(buy, "cmbS_Category"), "Eye OPD Set")
        PickRow(Ctl(buy, "lstGroupItems"), 3, "EYEOPD05")
        ' The rate offered is category 1's cost per unit, 240.
        Assert.That(buy.txtRatePerUnit.Text, Iz.EqualTo("240"), "price category 1 offered")
        Choose(Ctl(buy, "cmbSupplierName"), "Sample Supplier")
        buy.txtQuantity.Text = "3"
        Click(buy, "btnAdd")
        buy.txtAmountPaid.Text = "720"
        Click(buy, "btnSave")
        row = Query("select * from t_miscellaneous_stock").Rows(0)
        ' 2 units plus 3 bought gives 5; the retail balance rises by 36 to 60, and the purchase
        ' value is 3 × 240 = 720.
        Assert.That(row("unit_stock_bal"), Iz.EqualTo(5))
        Assert.That(row("retail_stock_bal"), Iz.EqualTo(60), "3 dozen more")
        Assert.That(Value("select quantity from t_purchase_miscellaneous_items where item_code = 'EYEOPD05'"), Iz.EqualTo(3))
        Assert.That(Value("select purchase_value from t_purchase_register where item_type = 'Miscellaneous'"), Iz.EqualTo(720))
        ' The rate was left unchanged, so no new price category appears.
        Assert.That(Count("select * from t_miscellaneous_price"), Iz.EqualTo(1), "same price, no new category")
        NoFailures()
    End Sub
#End Region

End Class
