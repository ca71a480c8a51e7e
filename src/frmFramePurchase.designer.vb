<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFramePurchase
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFramePurchase))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.lvPurchasedItems = New System.Windows.Forms.ListView()
    Me.Panel5 = New System.Windows.Forms.Panel()
    Me.btnSave = New System.Windows.Forms.Button()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.LK_Grand_Total = New System.Windows.Forms.LinkLabel()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.txtDue = New System.Windows.Forms.TextBox()
    Me.txtDiscount = New System.Windows.Forms.TextBox()
    Me.txtAmountPaid = New System.Windows.Forms.TextBox()
    Me.btn_Link = New System.Windows.Forms.GroupBox()
    Me.btnAdd = New System.Windows.Forms.Button()
    Me.dtpPurchaseDate = New System.Windows.Forms.DateTimePicker()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.Label30 = New System.Windows.Forms.Label()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.txtFrameName = New System.Windows.Forms.TextBox()
    Me.txtFrameCode = New System.Windows.Forms.TextBox()
    Me.txtTotal = New System.Windows.Forms.TextBox()
    Me.txtQuantity = New System.Windows.Forms.TextBox()
    Me.txtMrp = New System.Windows.Forms.TextBox()
    Me.txtRate = New System.Windows.Forms.TextBox()
    Me.txtIndentNo = New System.Windows.Forms.TextBox()
    Me.txtRecordID = New System.Windows.Forms.TextBox()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.cmbStyle = New System.Windows.Forms.ComboBox()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.cmbMaterial = New System.Windows.Forms.ComboBox()
    Me.cmbShape = New System.Windows.Forms.ComboBox()
    Me.cmbSupplierName = New System.Windows.Forms.ComboBox()
    Me.cmbFrameType = New System.Windows.Forms.ComboBox()
    Me.cmbPriceCat = New System.Windows.Forms.ComboBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.label11 = New System.Windows.Forms.Label()
    Me.Panel4 = New System.Windows.Forms.Panel()
    Me.LK_New_Retail_Stock = New System.Windows.Forms.LinkLabel()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.LK_A_Retail_Stock = New System.Windows.Forms.LinkLabel()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.Panel3 = New System.Windows.Forms.Panel()
    Me.txtDefRetailQtyPerUnit = New System.Windows.Forms.TextBox()
    Me.label9 = New System.Windows.Forms.Label()
    Me.lbl_Mode = New System.Windows.Forms.Label()
    Me.label7 = New System.Windows.Forms.Label()
    Me.label6 = New System.Windows.Forms.Label()
    Me.label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
    Me.btn_Add = New System.Windows.Forms.ToolStripButton()
    Me.side1 = New System.Windows.Forms.ToolStripSeparator()
    Me.btn_Edit = New System.Windows.Forms.ToolStripButton()
    Me.side2 = New System.Windows.Forms.ToolStripSeparator()
    Me.btn_Delete = New System.Windows.Forms.ToolStripButton()
    Me.side3 = New System.Windows.Forms.ToolStripSeparator()
    Me.btn_Refresh = New System.Windows.Forms.ToolStripButton()
    Me.side4 = New System.Windows.Forms.ToolStripSeparator()
    Me.btn_Cancel = New System.Windows.Forms.ToolStripButton()
    Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
    Me.btn_close = New System.Windows.Forms.ToolStripButton()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.Panel8 = New System.Windows.Forms.Panel()
    Me.lvSearchFrames = New System.Windows.Forms.ListView()
    Me.txtRecordNo = New System.Windows.Forms.TextBox()
    Me.Panel7 = New System.Windows.Forms.Panel()
    Me.txt_S_FrameName = New System.Windows.Forms.TextBox()
    Me.Label34 = New System.Windows.Forms.Label()
    Me.txt_S_FrameCode = New System.Windows.Forms.TextBox()
    Me.Label36 = New System.Windows.Forms.Label()
    Me.Panel6 = New System.Windows.Forms.Panel()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.Label33 = New System.Windows.Forms.Label()
    Me.lvPurchaseRegister = New System.Windows.Forms.ListView()
    Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.Panel1.SuspendLayout()
    Me.Panel5.SuspendLayout()
    Me.btn_Link.SuspendLayout()
    Me.Panel4.SuspendLayout()
    Me.Panel3.SuspendLayout()
    Me.toolStrip1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.Panel8.SuspendLayout()
    Me.Panel7.SuspendLayout()
    Me.Panel6.SuspendLayout()
    CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.lvPurchasedItems)
    Me.Panel1.Controls.Add(Me.Panel5)
    Me.Panel1.Controls.Add(Me.btn_Link)
    Me.Panel1.Controls.Add(Me.Panel4)
    Me.Panel1.Controls.Add(Me.Panel3)
    Me.Panel1.Controls.Add(Me.toolStrip1)
    Me.Panel1.Location = New System.Drawing.Point(6, 7)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(672, 496)
    Me.Panel1.TabIndex = 0
    '
    'lvPurchasedItems
    '
    Me.lvPurchasedItems.Location = New System.Drawing.Point(6, 352)
    Me.lvPurchasedItems.Name = "lvPurchasedItems"
    Me.lvPurchasedItems.Size = New System.Drawing.Size(657, 135)
    Me.lvPurchasedItems.TabIndex = 126
    Me.lvPurchasedItems.UseCompatibleStateImageBehavior = False
    '
    'Panel5
    '
    Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel5.Controls.Add(Me.btnSave)
    Me.Panel5.Controls.Add(Me.Label26)
    Me.Panel5.Controls.Add(Me.Label25)
    Me.Panel5.Controls.Add(Me.Label28)
    Me.Panel5.Controls.Add(Me.LK_Grand_Total)
    Me.Panel5.Controls.Add(Me.Label29)
    Me.Panel5.Controls.Add(Me.txtDue)
    Me.Panel5.Controls.Add(Me.txtDiscount)
    Me.Panel5.Controls.Add(Me.txtAmountPaid)
    Me.Panel5.Location = New System.Drawing.Point(6, 305)
    Me.Panel5.Name = "Panel5"
    Me.Panel5.Size = New System.Drawing.Size(659, 45)
    Me.Panel5.TabIndex = 39
    '
    'btnSave
    '
    Me.btnSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnSave.Location = New System.Drawing.Point(524, 2)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.Size = New System.Drawing.Size(124, 38)
    Me.btnSave.TabIndex = 37
    Me.btnSave.Text = "Save"
    Me.btnSave.UseVisualStyleBackColor = True
    '
    'Label26
    '
    Me.Label26.AutoSize = True
    Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label26.Location = New System.Drawing.Point(408, 16)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(30, 13)
    Me.Label26.TabIndex = 7
    Me.Label26.Text = "Due"
    '
    'Label25
    '
    Me.Label25.AutoSize = True
    Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.Location = New System.Drawing.Point(272, 16)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(56, 13)
    Me.Label25.TabIndex = 7
    Me.Label25.Text = "Discount"
    '
    'Label28
    '
    Me.Label28.AutoSize = True
    Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.Location = New System.Drawing.Point(113, 16)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(79, 13)
    Me.Label28.TabIndex = 7
    Me.Label28.Text = "Amount Paid"
    '
    'LK_Grand_Total
    '
    Me.LK_Grand_Total.AutoSize = True
    Me.LK_Grand_Total.Enabled = False
    Me.LK_Grand_Total.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LK_Grand_Total.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
    Me.LK_Grand_Total.Location = New System.Drawing.Point(16, 25)
    Me.LK_Grand_Total.Name = "LK_Grand_Total"
    Me.LK_Grand_Total.Size = New System.Drawing.Size(0, 13)
    Me.LK_Grand_Total.TabIndex = 8
    '
    'Label29
    '
    Me.Label29.AutoSize = True
    Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.Location = New System.Drawing.Point(12, 7)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(74, 13)
    Me.Label29.TabIndex = 7
    Me.Label29.Text = "Grand Total"
    '
    'txtDue
    '
    Me.txtDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDue.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDue.Location = New System.Drawing.Point(440, 13)
    Me.txtDue.Name = "txtDue"
    Me.txtDue.Size = New System.Drawing.Size(68, 22)
    Me.txtDue.TabIndex = 7
    '
    'txtDiscount
    '
    Me.txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDiscount.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDiscount.Location = New System.Drawing.Point(331, 13)
    Me.txtDiscount.Name = "txtDiscount"
    Me.txtDiscount.Size = New System.Drawing.Size(68, 22)
    Me.txtDiscount.TabIndex = 7
    '
    'txtAmountPaid
    '
    Me.txtAmountPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtAmountPaid.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtAmountPaid.Location = New System.Drawing.Point(198, 13)
    Me.txtAmountPaid.Name = "txtAmountPaid"
    Me.txtAmountPaid.Size = New System.Drawing.Size(68, 22)
    Me.txtAmountPaid.TabIndex = 7
    '
    'btn_Link
    '
    Me.btn_Link.BackColor = System.Drawing.Color.Transparent
    Me.btn_Link.Controls.Add(Me.btnAdd)
    Me.btn_Link.Controls.Add(Me.dtpPurchaseDate)
    Me.btn_Link.Controls.Add(Me.Label31)
    Me.btn_Link.Controls.Add(Me.Label30)
    Me.btn_Link.Controls.Add(Me.Label18)
    Me.btn_Link.Controls.Add(Me.Label17)
    Me.btn_Link.Controls.Add(Me.txtFrameName)
    Me.btn_Link.Controls.Add(Me.txtFrameCode)
    Me.btn_Link.Controls.Add(Me.txtTotal)
    Me.btn_Link.Controls.Add(Me.txtQuantity)
    Me.btn_Link.Controls.Add(Me.txtMrp)
    Me.btn_Link.Controls.Add(Me.txtRate)
    Me.btn_Link.Controls.Add(Me.txtIndentNo)
    Me.btn_Link.Controls.Add(Me.txtRecordID)
    Me.btn_Link.Controls.Add(Me.Label10)
    Me.btn_Link.Controls.Add(Me.Label21)
    Me.btn_Link.Controls.Add(Me.Label20)
    Me.btn_Link.Controls.Add(Me.Label15)
    Me.btn_Link.Controls.Add(Me.Label19)
    Me.btn_Link.Controls.Add(Me.cmbStyle)
    Me.btn_Link.Controls.Add(Me.Label22)
    Me.btn_Link.Controls.Add(Me.cmbMaterial)
    Me.btn_Link.Controls.Add(Me.cmbShape)
    Me.btn_Link.Controls.Add(Me.cmbSupplierName)
    Me.btn_Link.Controls.Add(Me.cmbFrameType)
    Me.btn_Link.Controls.Add(Me.cmbPriceCat)
    Me.btn_Link.Controls.Add(Me.Label2)
    Me.btn_Link.Controls.Add(Me.Label12)
    Me.btn_Link.Controls.Add(Me.Label5)
    Me.btn_Link.Controls.Add(Me.Label1)
    Me.btn_Link.Controls.Add(Me.label11)
    Me.btn_Link.Location = New System.Drawing.Point(5, 135)
    Me.btn_Link.Name = "btn_Link"
    Me.btn_Link.Size = New System.Drawing.Size(658, 163)
    Me.btn_Link.TabIndex = 35
    Me.btn_Link.TabStop = False
    '
    'btnAdd
    '
    Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAdd.Location = New System.Drawing.Point(608, 116)
    Me.btnAdd.Name = "btnAdd"
    Me.btnAdd.Size = New System.Drawing.Size(42, 38)
    Me.btnAdd.TabIndex = 37
    Me.btnAdd.Text = "+"
    Me.btnAdd.UseVisualStyleBackColor = True
    '
    'dtpPurchaseDate
    '
    Me.dtpPurchaseDate.CustomFormat = ""
    Me.dtpPurchaseDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dtpPurchaseDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.dtpPurchaseDate.Location = New System.Drawing.Point(154, 30)
    Me.dtpPurchaseDate.Name = "dtpPurchaseDate"
    Me.dtpPurchaseDate.Size = New System.Drawing.Size(91, 21)
    Me.dtpPurchaseDate.TabIndex = 36
    '
    'Label31
    '
    Me.Label31.AutoSize = True
    Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.Location = New System.Drawing.Point(516, 110)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(51, 13)
    Me.Label31.TabIndex = 7
    Me.Label31.Text = "Amount"
    '
    'Label30
    '
    Me.Label30.AutoSize = True
    Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label30.Location = New System.Drawing.Point(411, 110)
    Me.Label30.Name = "Label30"
    Me.Label30.Size = New System.Drawing.Size(70, 13)
    Me.Label30.TabIndex = 7
    Me.Label30.Text = "P. Quantity"
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.Location = New System.Drawing.Point(332, 110)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(63, 13)
    Me.Label18.TabIndex = 7
    Me.Label18.Text = "MRP / Pcs"
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.Location = New System.Drawing.Point(258, 110)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(65, 13)
    Me.Label17.TabIndex = 7
    Me.Label17.Text = "Rate / Pcs"
    '
    'txtFrameName
    '
    Me.txtFrameName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtFrameName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFrameName.Location = New System.Drawing.Point(407, 29)
    Me.txtFrameName.Name = "txtFrameName"
    Me.txtFrameName.ReadOnly = True
    Me.txtFrameName.Size = New System.Drawing.Size(243, 22)
    Me.txtFrameName.TabIndex = 1
    '
    'txtFrameCode
    '
    Me.txtFrameCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtFrameCode.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFrameCode.Location = New System.Drawing.Point(251, 29)
    Me.txtFrameCode.Name = "txtFrameCode"
    Me.txtFrameCode.ReadOnly = True
    Me.txtFrameCode.Size = New System.Drawing.Size(150, 22)
    Me.txtFrameCode.TabIndex = 1
    '
    'txtTotal
    '
    Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtTotal.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTotal.Location = New System.Drawing.Point(517, 126)
    Me.txtTotal.Name = "txtTotal"
    Me.txtTotal.Size = New System.Drawing.Size(86, 22)
    Me.txtTotal.TabIndex = 7
    '
    'txtQuantity
    '
    Me.txtQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtQuantity.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtQuantity.Location = New System.Drawing.Point(409, 126)
    Me.txtQuantity.Name = "txtQuantity"
    Me.txtQuantity.Size = New System.Drawing.Size(102, 22)
    Me.txtQuantity.TabIndex = 7
    '
    'txtMrp
    '
    Me.txtMrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtMrp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtMrp.Location = New System.Drawing.Point(333, 126)
    Me.txtMrp.Name = "txtMrp"
    Me.txtMrp.Size = New System.Drawing.Size(68, 22)
    Me.txtMrp.TabIndex = 7
    '
    'txtRate
    '
    Me.txtRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtRate.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRate.Location = New System.Drawing.Point(259, 126)
    Me.txtRate.Name = "txtRate"
    Me.txtRate.Size = New System.Drawing.Size(68, 22)
    Me.txtRate.TabIndex = 7
    '
    'txtIndentNo
    '
    Me.txtIndentNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtIndentNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtIndentNo.Location = New System.Drawing.Point(82, 30)
    Me.txtIndentNo.Name = "txtIndentNo"
    Me.txtIndentNo.Size = New System.Drawing.Size(66, 22)
    Me.txtIndentNo.TabIndex = 14
    Me.txtIndentNo.TabStop = False
    '
    'txtRecordID
    '
    Me.txtRecordID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtRecordID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRecordID.Location = New System.Drawing.Point(11, 30)
    Me.txtRecordID.Name = "txtRecordID"
    Me.txtRecordID.ReadOnly = True
    Me.txtRecordID.Size = New System.Drawing.Size(65, 22)
    Me.txtRecordID.TabIndex = 14
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(407, 62)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(76, 13)
    Me.Label10.TabIndex = 16
    Me.Label10.Text = "Frame Style"
    '
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.Location = New System.Drawing.Point(251, 62)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(52, 13)
    Me.Label21.TabIndex = 16
    Me.Label21.Text = "Material"
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.Location = New System.Drawing.Point(142, 63)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(83, 13)
    Me.Label20.TabIndex = 16
    Me.Label20.Text = "Frame Shape"
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.Location = New System.Drawing.Point(12, 110)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(54, 13)
    Me.Label15.TabIndex = 16
    Me.Label15.Text = "Supplier"
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.Location = New System.Drawing.Point(12, 63)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(75, 13)
    Me.Label19.TabIndex = 16
    Me.Label19.Text = "Frame Type"
    '
    'cmbStyle
    '
    Me.cmbStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbStyle.FormattingEnabled = True
    Me.cmbStyle.Location = New System.Drawing.Point(407, 78)
    Me.cmbStyle.Name = "cmbStyle"
    Me.cmbStyle.Size = New System.Drawing.Size(243, 21)
    Me.cmbStyle.TabIndex = 2
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label22.Location = New System.Drawing.Point(144, 110)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(92, 13)
    Me.Label22.TabIndex = 16
    Me.Label22.Text = "Price Category"
    '
    'cmbMaterial
    '
    Me.cmbMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbMaterial.FormattingEnabled = True
    Me.cmbMaterial.Location = New System.Drawing.Point(251, 78)
    Me.cmbMaterial.Name = "cmbMaterial"
    Me.cmbMaterial.Size = New System.Drawing.Size(150, 21)
    Me.cmbMaterial.TabIndex = 2
    '
    'cmbShape
    '
    Me.cmbShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbShape.FormattingEnabled = True
    Me.cmbShape.Location = New System.Drawing.Point(142, 79)
    Me.cmbShape.Name = "cmbShape"
    Me.cmbShape.Size = New System.Drawing.Size(104, 21)
    Me.cmbShape.TabIndex = 2
    '
    'cmbSupplierName
    '
    Me.cmbSupplierName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbSupplierName.FormattingEnabled = True
    Me.cmbSupplierName.Location = New System.Drawing.Point(12, 126)
    Me.cmbSupplierName.Name = "cmbSupplierName"
    Me.cmbSupplierName.Size = New System.Drawing.Size(122, 21)
    Me.cmbSupplierName.TabIndex = 2
    '
    'cmbFrameType
    '
    Me.cmbFrameType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbFrameType.FormattingEnabled = True
    Me.cmbFrameType.Location = New System.Drawing.Point(12, 79)
    Me.cmbFrameType.Name = "cmbFrameType"
    Me.cmbFrameType.Size = New System.Drawing.Size(122, 21)
    Me.cmbFrameType.TabIndex = 2
    '
    'cmbPriceCat
    '
    Me.cmbPriceCat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbPriceCat.FormattingEnabled = True
    Me.cmbPriceCat.Location = New System.Drawing.Point(142, 126)
    Me.cmbPriceCat.Name = "cmbPriceCat"
    Me.cmbPriceCat.Size = New System.Drawing.Size(104, 21)
    Me.cmbPriceCat.TabIndex = 2
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(158, 14)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(75, 13)
    Me.Label2.TabIndex = 7
    Me.Label2.Text = "Indent Date"
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.Location = New System.Drawing.Point(406, 13)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(80, 13)
    Me.Label12.TabIndex = 7
    Me.Label12.Text = "Frame Name"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(250, 13)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(77, 13)
    Me.Label5.TabIndex = 7
    Me.Label5.Text = "Frame Code"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(82, 14)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(63, 13)
    Me.Label1.TabIndex = 7
    Me.Label1.Text = "Indent No"
    '
    'label11
    '
    Me.label11.AutoSize = True
    Me.label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label11.Location = New System.Drawing.Point(11, 14)
    Me.label11.Name = "label11"
    Me.label11.Size = New System.Drawing.Size(65, 13)
    Me.label11.TabIndex = 7
    Me.label11.Text = "Record ID"
    '
    'Panel4
    '
    Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel4.Controls.Add(Me.LK_New_Retail_Stock)
    Me.Panel4.Controls.Add(Me.Label14)
    Me.Panel4.Controls.Add(Me.LK_A_Retail_Stock)
    Me.Panel4.Controls.Add(Me.Label13)
    Me.Panel4.Location = New System.Drawing.Point(5, 88)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(659, 45)
    Me.Panel4.TabIndex = 38
    '
    'LK_New_Retail_Stock
    '
    Me.LK_New_Retail_Stock.AutoSize = True
    Me.LK_New_Retail_Stock.Enabled = False
    Me.LK_New_Retail_Stock.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
    Me.LK_New_Retail_Stock.Location = New System.Drawing.Point(544, 25)
    Me.LK_New_Retail_Stock.Name = "LK_New_Retail_Stock"
    Me.LK_New_Retail_Stock.Size = New System.Drawing.Size(0, 13)
    Me.LK_New_Retail_Stock.TabIndex = 8
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.Location = New System.Drawing.Point(522, 7)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(103, 13)
    Me.Label14.TabIndex = 7
    Me.Label14.Text = "New Retail Stock"
    '
    'LK_A_Retail_Stock
    '
    Me.LK_A_Retail_Stock.AutoSize = True
    Me.LK_A_Retail_Stock.Enabled = False
    Me.LK_A_Retail_Stock.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
    Me.LK_A_Retail_Stock.Location = New System.Drawing.Point(42, 25)
    Me.LK_A_Retail_Stock.Name = "LK_A_Retail_Stock"
    Me.LK_A_Retail_Stock.Size = New System.Drawing.Size(0, 13)
    Me.LK_A_Retail_Stock.TabIndex = 8
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.Location = New System.Drawing.Point(20, 7)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(131, 13)
    Me.Label13.TabIndex = 7
    Me.Label13.Text = "Available Retail Stock"
    '
    'Panel3
    '
    Me.Panel3.BackgroundImage = Global.Eye_Hospital.My.Resources.Resources.title_form
    Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel3.Controls.Add(Me.txtDefRetailQtyPerUnit)
    Me.Panel3.Controls.Add(Me.label9)
    Me.Panel3.Controls.Add(Me.lbl_Mode)
    Me.Panel3.Controls.Add(Me.label7)
    Me.Panel3.Controls.Add(Me.label6)
    Me.Panel3.Controls.Add(Me.label3)
    Me.Panel3.Controls.Add(Me.Label4)
    Me.Panel3.Location = New System.Drawing.Point(6, 38)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(657, 44)
    Me.Panel3.TabIndex = 34
    '
    'txtDefRetailQtyPerUnit
    '
    Me.txtDefRetailQtyPerUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDefRetailQtyPerUnit.Location = New System.Drawing.Point(518, 23)
    Me.txtDefRetailQtyPerUnit.Name = "txtDefRetailQtyPerUnit"
    Me.txtDefRetailQtyPerUnit.Size = New System.Drawing.Size(26, 20)
    Me.txtDefRetailQtyPerUnit.TabIndex = 127
    Me.txtDefRetailQtyPerUnit.Visible = False
    '
    'label9
    '
    Me.label9.AutoSize = True
    Me.label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.label9.Location = New System.Drawing.Point(8, 23)
    Me.label9.Name = "label9"
    Me.label9.Size = New System.Drawing.Size(47, 18)
    Me.label9.TabIndex = 8
    Me.label9.Text = "Lists"
    '
    'lbl_Mode
    '
    Me.lbl_Mode.AutoSize = True
    Me.lbl_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.lbl_Mode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_Mode.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.lbl_Mode.Location = New System.Drawing.Point(436, 27)
    Me.lbl_Mode.Name = "lbl_Mode"
    Me.lbl_Mode.Size = New System.Drawing.Size(32, 13)
    Me.lbl_Mode.TabIndex = 7
    Me.lbl_Mode.Text = "Add"
    '
    'label7
    '
    Me.label7.AutoSize = True
    Me.label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.label7.Location = New System.Drawing.Point(381, 27)
    Me.label7.Name = "label7"
    Me.label7.Size = New System.Drawing.Size(49, 13)
    Me.label7.TabIndex = 6
    Me.label7.Text = "Mode :"
    '
    'label6
    '
    Me.label6.AutoSize = True
    Me.label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.label6.Location = New System.Drawing.Point(362, 25)
    Me.label6.Name = "label6"
    Me.label6.Size = New System.Drawing.Size(16, 16)
    Me.label6.TabIndex = 5
    Me.label6.Text = "|"
    '
    'label3
    '
    Me.label3.AutoSize = True
    Me.label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.label3.Location = New System.Drawing.Point(6, 5)
    Me.label3.Name = "label3"
    Me.label3.Size = New System.Drawing.Size(151, 18)
    Me.label3.TabIndex = 4
    Me.label3.Text = "Purchase Frame"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label4.Location = New System.Drawing.Point(117, 27)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(221, 13)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "Enter Frame Purchase Lists Here"
    '
    'toolStrip1
    '
    Me.toolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Add, Me.side1, Me.btn_Edit, Me.side2, Me.btn_Delete, Me.side3, Me.btn_Refresh, Me.side4, Me.btn_Cancel, Me.toolStripSeparator7, Me.btn_close})
    Me.toolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.toolStrip1.Name = "toolStrip1"
    Me.toolStrip1.Size = New System.Drawing.Size(670, 31)
    Me.toolStrip1.TabIndex = 33
    Me.toolStrip1.Text = "toolStrip1"
    '
    'btn_Add
    '
    Me.btn_Add.Image = CType(resources.GetObject("btn_Add.Image"), System.Drawing.Image)
    Me.btn_Add.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_Add.Name = "btn_Add"
    Me.btn_Add.Size = New System.Drawing.Size(60, 28)
    Me.btn_Add.Text = "&Add "
    '
    'side1
    '
    Me.side1.Name = "side1"
    Me.side1.Size = New System.Drawing.Size(6, 31)
    '
    'btn_Edit
    '
    Me.btn_Edit.Enabled = False
    Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
    Me.btn_Edit.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_Edit.Name = "btn_Edit"
    Me.btn_Edit.Size = New System.Drawing.Size(55, 28)
    Me.btn_Edit.Text = "&Edit"
    '
    'side2
    '
    Me.side2.Name = "side2"
    Me.side2.Size = New System.Drawing.Size(6, 31)
    '
    'btn_Delete
    '
    Me.btn_Delete.Enabled = False
    Me.btn_Delete.Image = CType(resources.GetObject("btn_Delete.Image"), System.Drawing.Image)
    Me.btn_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_Delete.Name = "btn_Delete"
    Me.btn_Delete.Size = New System.Drawing.Size(68, 28)
    Me.btn_Delete.Text = "&Delete"
    Me.btn_Delete.ToolTipText = "Delete"
    '
    'side3
    '
    Me.side3.Name = "side3"
    Me.side3.Size = New System.Drawing.Size(6, 31)
    '
    'btn_Refresh
    '
    Me.btn_Refresh.Image = CType(resources.GetObject("btn_Refresh.Image"), System.Drawing.Image)
    Me.btn_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_Refresh.Name = "btn_Refresh"
    Me.btn_Refresh.Size = New System.Drawing.Size(74, 28)
    Me.btn_Refresh.Text = "&Refresh"
    '
    'side4
    '
    Me.side4.Name = "side4"
    Me.side4.Size = New System.Drawing.Size(6, 31)
    '
    'btn_Cancel
    '
    Me.btn_Cancel.Image = CType(resources.GetObject("btn_Cancel.Image"), System.Drawing.Image)
    Me.btn_Cancel.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_Cancel.Name = "btn_Cancel"
    Me.btn_Cancel.Size = New System.Drawing.Size(71, 28)
    Me.btn_Cancel.Text = "&Cancel"
    '
    'toolStripSeparator7
    '
    Me.toolStripSeparator7.Name = "toolStripSeparator7"
    Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 31)
    '
    'btn_close
    '
    Me.btn_close.Image = CType(resources.GetObject("btn_close.Image"), System.Drawing.Image)
    Me.btn_close.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btn_close.Name = "btn_close"
    Me.btn_close.Size = New System.Drawing.Size(64, 28)
    Me.btn_close.Text = "&Close"
    '
    'Panel2
    '
    Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel2.Controls.Add(Me.Panel8)
    Me.Panel2.Controls.Add(Me.Panel7)
    Me.Panel2.Controls.Add(Me.Panel6)
    Me.Panel2.Location = New System.Drawing.Point(684, 8)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(468, 495)
    Me.Panel2.TabIndex = 1
    '
    'Panel8
    '
    Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel8.Controls.Add(Me.lvSearchFrames)
    Me.Panel8.Controls.Add(Me.txtRecordNo)
    Me.Panel8.Location = New System.Drawing.Point(3, 113)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(460, 377)
    Me.Panel8.TabIndex = 40
    '
    'lvSearchFrames
    '
    Me.lvSearchFrames.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lvSearchFrames.FullRowSelect = True
    Me.lvSearchFrames.GridLines = True
    Me.lvSearchFrames.Location = New System.Drawing.Point(8, 3)
    Me.lvSearchFrames.Name = "lvSearchFrames"
    Me.lvSearchFrames.Size = New System.Drawing.Size(445, 370)
    Me.lvSearchFrames.TabIndex = 1
    Me.lvSearchFrames.UseCompatibleStateImageBehavior = False
    Me.lvSearchFrames.View = System.Windows.Forms.View.Details
    '
    'txtRecordNo
    '
    Me.txtRecordNo.Location = New System.Drawing.Point(484, 186)
    Me.txtRecordNo.Name = "txtRecordNo"
    Me.txtRecordNo.Size = New System.Drawing.Size(100, 20)
    Me.txtRecordNo.TabIndex = 2
    Me.txtRecordNo.Visible = False
    '
    'Panel7
    '
    Me.Panel7.BackColor = System.Drawing.SystemColors.ControlLight
    Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel7.Controls.Add(Me.txt_S_FrameName)
    Me.Panel7.Controls.Add(Me.Label34)
    Me.Panel7.Controls.Add(Me.txt_S_FrameCode)
    Me.Panel7.Controls.Add(Me.Label36)
    Me.Panel7.Location = New System.Drawing.Point(3, 49)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(460, 59)
    Me.Panel7.TabIndex = 39
    '
    'txt_S_FrameName
    '
    Me.txt_S_FrameName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_S_FrameName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txt_S_FrameName.ForeColor = System.Drawing.SystemColors.HotTrack
    Me.txt_S_FrameName.Location = New System.Drawing.Point(187, 21)
    Me.txt_S_FrameName.Name = "txt_S_FrameName"
    Me.txt_S_FrameName.Size = New System.Drawing.Size(265, 23)
    Me.txt_S_FrameName.TabIndex = 33
    '
    'Label34
    '
    Me.Label34.AutoSize = True
    Me.Label34.BackColor = System.Drawing.Color.Transparent
    Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label34.ForeColor = System.Drawing.Color.Black
    Me.Label34.Location = New System.Drawing.Point(185, 5)
    Me.Label34.Name = "Label34"
    Me.Label34.Size = New System.Drawing.Size(78, 13)
    Me.Label34.TabIndex = 34
    Me.Label34.Text = "Frame Name"
    Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'txt_S_FrameCode
    '
    Me.txt_S_FrameCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_S_FrameCode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txt_S_FrameCode.ForeColor = System.Drawing.SystemColors.HotTrack
    Me.txt_S_FrameCode.Location = New System.Drawing.Point(7, 21)
    Me.txt_S_FrameCode.Name = "txt_S_FrameCode"
    Me.txt_S_FrameCode.Size = New System.Drawing.Size(174, 23)
    Me.txt_S_FrameCode.TabIndex = 33
    '
    'Label36
    '
    Me.Label36.AutoSize = True
    Me.Label36.BackColor = System.Drawing.Color.Transparent
    Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label36.ForeColor = System.Drawing.Color.Black
    Me.Label36.Location = New System.Drawing.Point(8, 4)
    Me.Label36.Name = "Label36"
    Me.Label36.Size = New System.Drawing.Size(74, 13)
    Me.Label36.TabIndex = 34
    Me.Label36.Text = "Frame Code"
    Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Panel6
    '
    Me.Panel6.BackgroundImage = Global.Eye_Hospital.My.Resources.Resources.title_form
    Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel6.Controls.Add(Me.Label27)
    Me.Panel6.Controls.Add(Me.Label33)
    Me.Panel6.Location = New System.Drawing.Point(-1, -1)
    Me.Panel6.Name = "Panel6"
    Me.Panel6.Size = New System.Drawing.Size(468, 44)
    Me.Panel6.TabIndex = 36
    '
    'Label27
    '
    Me.Label27.AutoSize = True
    Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label27.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label27.Location = New System.Drawing.Point(8, 6)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(69, 18)
    Me.Label27.TabIndex = 4
    Me.Label27.Text = "Search"
    '
    'Label33
    '
    Me.Label33.AutoSize = True
    Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label33.Location = New System.Drawing.Point(105, 26)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(98, 13)
    Me.Label33.TabIndex = 3
    Me.Label33.Text = "Search Frame"
    '
    'lvPurchaseRegister
    '
    Me.lvPurchaseRegister.Location = New System.Drawing.Point(6, 509)
    Me.lvPurchaseRegister.Name = "lvPurchaseRegister"
    Me.lvPurchaseRegister.Size = New System.Drawing.Size(1146, 77)
    Me.lvPurchaseRegister.TabIndex = 127
    Me.lvPurchaseRegister.UseCompatibleStateImageBehavior = False
    '
    'err1
    '
    Me.err1.ContainerControl = Me
    '
    'frmFramePurchase
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1164, 596)
    Me.Controls.Add(Me.lvPurchaseRegister)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Panel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmFramePurchase"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Purchase Frame"
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.Panel5.ResumeLayout(False)
    Me.Panel5.PerformLayout()
    Me.btn_Link.ResumeLayout(False)
    Me.btn_Link.PerformLayout()
    Me.Panel4.ResumeLayout(False)
    Me.Panel4.PerformLayout()
    Me.Panel3.ResumeLayout(False)
    Me.Panel3.PerformLayout()
    Me.toolStrip1.ResumeLayout(False)
    Me.toolStrip1.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.Panel8.ResumeLayout(False)
    Me.Panel8.PerformLayout()
    Me.Panel7.ResumeLayout(False)
    Me.Panel7.PerformLayout()
    Me.Panel6.ResumeLayout(False)
    Me.Panel6.PerformLayout()
    CType(Me.err1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Private WithEvents toolStrip1 As System.Windows.Forms.ToolStrip
  Private WithEvents btn_Add As System.Windows.Forms.ToolStripButton
  Private WithEvents side1 As System.Windows.Forms.ToolStripSeparator
  Private WithEvents btn_Edit As System.Windows.Forms.ToolStripButton
  Private WithEvents side2 As System.Windows.Forms.ToolStripSeparator
  Private WithEvents btn_Delete As System.Windows.Forms.ToolStripButton
  Private WithEvents side3 As System.Windows.Forms.ToolStripSeparator
  Private WithEvents btn_Refresh As System.Windows.Forms.ToolStripButton
  Private WithEvents side4 As System.Windows.Forms.ToolStripSeparator
  Private WithEvents btn_Cancel As System.Windows.Forms.ToolStripButton
  Private WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
  Private WithEvents btn_close As System.Windows.Forms.ToolStripButton
  Private WithEvents Panel3 As System.Windows.Forms.Panel
  Private WithEvents label9 As System.Windows.Forms.Label
  Private WithEvents lbl_Mode As System.Windows.Forms.Label
  Private WithEvents label7 As System.Windows.Forms.Label
  Private WithEvents label6 As System.Windows.Forms.Label
  Private WithEvents label3 As System.Windows.Forms.Label
  Private WithEvents Label4 As System.Windows.Forms.Label
  Private WithEvents btn_Link As System.Windows.Forms.GroupBox
  Friend WithEvents txtFrameCode As System.Windows.Forms.TextBox
  Friend WithEvents txtIndentNo As System.Windows.Forms.TextBox
  Friend WithEvents txtRecordID As System.Windows.Forms.TextBox
  Private WithEvents Label2 As System.Windows.Forms.Label
  Private WithEvents Label5 As System.Windows.Forms.Label
  Private WithEvents Label1 As System.Windows.Forms.Label
  Private WithEvents label11 As System.Windows.Forms.Label
  Friend WithEvents dtpPurchaseDate As System.Windows.Forms.DateTimePicker
  Friend WithEvents txtFrameName As System.Windows.Forms.TextBox
  Private WithEvents Label19 As System.Windows.Forms.Label
  Private WithEvents cmbFrameType As System.Windows.Forms.ComboBox
  Private WithEvents Label12 As System.Windows.Forms.Label
  Private WithEvents Label20 As System.Windows.Forms.Label
  Private WithEvents cmbShape As System.Windows.Forms.ComboBox
  Private WithEvents Label21 As System.Windows.Forms.Label
  Private WithEvents Label22 As System.Windows.Forms.Label
  Private WithEvents cmbMaterial As System.Windows.Forms.ComboBox
  Private WithEvents cmbPriceCat As System.Windows.Forms.ComboBox
  Friend WithEvents Panel4 As System.Windows.Forms.Panel
  Friend WithEvents btnAdd As System.Windows.Forms.Button
  Private WithEvents Label31 As System.Windows.Forms.Label
  Private WithEvents Label30 As System.Windows.Forms.Label
  Friend WithEvents txtTotal As System.Windows.Forms.TextBox
  Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
  Friend WithEvents LK_New_Retail_Stock As System.Windows.Forms.LinkLabel
  Private WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents LK_A_Retail_Stock As System.Windows.Forms.LinkLabel
  Private WithEvents Label13 As System.Windows.Forms.Label
  Private WithEvents Label18 As System.Windows.Forms.Label
  Private WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents txtMrp As System.Windows.Forms.TextBox
  Friend WithEvents txtRate As System.Windows.Forms.TextBox
  Friend WithEvents Panel5 As System.Windows.Forms.Panel
  Private WithEvents Label28 As System.Windows.Forms.Label
  Friend WithEvents LK_Grand_Total As System.Windows.Forms.LinkLabel
  Private WithEvents Label29 As System.Windows.Forms.Label
  Friend WithEvents txtAmountPaid As System.Windows.Forms.TextBox
  Friend WithEvents btnSave As System.Windows.Forms.Button
  Private WithEvents Label26 As System.Windows.Forms.Label
  Private WithEvents Label25 As System.Windows.Forms.Label
  Friend WithEvents txtDue As System.Windows.Forms.TextBox
  Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
  Friend WithEvents lvPurchasedItems As System.Windows.Forms.ListView
  Friend WithEvents lvPurchaseRegister As System.Windows.Forms.ListView
  Private WithEvents Panel6 As System.Windows.Forms.Panel
  Private WithEvents Label27 As System.Windows.Forms.Label
  Private WithEvents Label33 As System.Windows.Forms.Label
  Friend WithEvents Panel7 As System.Windows.Forms.Panel
  Friend WithEvents txt_S_FrameName As System.Windows.Forms.TextBox
  Friend WithEvents Label34 As System.Windows.Forms.Label
  Friend WithEvents txt_S_FrameCode As System.Windows.Forms.TextBox
  Friend WithEvents Label36 As System.Windows.Forms.Label
  Private WithEvents Panel8 As System.Windows.Forms.Panel
  Friend WithEvents txtRecordNo As System.Windows.Forms.TextBox
  Private WithEvents lvSearchFrames As System.Windows.Forms.ListView
  Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
  Friend WithEvents txtDefRetailQtyPerUnit As System.Windows.Forms.TextBox
  Private WithEvents Label10 As System.Windows.Forms.Label
  Private WithEvents cmbStyle As System.Windows.Forms.ComboBox
  Private WithEvents Label15 As System.Windows.Forms.Label
  Private WithEvents cmbSupplierName As System.Windows.Forms.ComboBox
End Class
