<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPatientInsurance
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPatientInsurance))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Panel4 = New System.Windows.Forms.Panel()
    Me.lv_t_patient_insurance = New System.Windows.Forms.ListView()
    Me.Panel3 = New System.Windows.Forms.Panel()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.btn_Link = New System.Windows.Forms.GroupBox()
    Me.dtpDate = New System.Windows.Forms.DateTimePicker()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.txtRemarks = New System.Windows.Forms.TextBox()
    Me.txtClaimAmount = New System.Windows.Forms.TextBox()
    Me.txtCompanyPayDetails = New System.Windows.Forms.TextBox()
    Me.txtSumInsured = New System.Windows.Forms.TextBox()
    Me.txtPolicyHolderName = New System.Windows.Forms.TextBox()
    Me.txtRelation = New System.Windows.Forms.TextBox()
    Me.txtPolicyAmount = New System.Windows.Forms.TextBox()
    Me.txtInsuranceValidity = New System.Windows.Forms.TextBox()
    Me.txtPolicyNo = New System.Windows.Forms.TextBox()
    Me.txtPatientName = New System.Windows.Forms.TextBox()
    Me.txtMrdNo = New System.Windows.Forms.TextBox()
    Me.txtRecordID = New System.Windows.Forms.TextBox()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label32 = New System.Windows.Forms.Label()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.cmbInsuranceCompany = New System.Windows.Forms.ComboBox()
    Me.cmbInsuranceType = New System.Windows.Forms.ComboBox()
    Me.cmbClaimSubmitted = New System.Windows.Forms.ComboBox()
    Me.cmbCompanyPay = New System.Windows.Forms.ComboBox()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.cmbPolicyType = New System.Windows.Forms.ComboBox()
    Me.Label30 = New System.Windows.Forms.Label()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.Label23 = New System.Windows.Forms.Label()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.label11 = New System.Windows.Forms.Label()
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
    Me.panel2 = New System.Windows.Forms.Panel()
    Me.label9 = New System.Windows.Forms.Label()
    Me.lbl_Mode = New System.Windows.Forms.Label()
    Me.label7 = New System.Windows.Forms.Label()
    Me.label6 = New System.Windows.Forms.Label()
    Me.label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Panel5 = New System.Windows.Forms.Panel()
    Me.Panel8 = New System.Windows.Forms.Panel()
    Me.lv_patients = New System.Windows.Forms.ListView()
    Me.txtRecordNo = New System.Windows.Forms.TextBox()
    Me.Panel7 = New System.Windows.Forms.Panel()
    Me.dtp_S_Date = New System.Windows.Forms.DateTimePicker()
    Me.cmb_S_have_insurance = New System.Windows.Forms.ComboBox()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.txt_S_MobileNo = New System.Windows.Forms.TextBox()
    Me.Label33 = New System.Windows.Forms.Label()
    Me.txt_S_MRDNo = New System.Windows.Forms.TextBox()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.Panel6 = New System.Windows.Forms.Panel()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.Panel1.SuspendLayout()
    Me.Panel4.SuspendLayout()
    Me.Panel3.SuspendLayout()
    Me.btn_Link.SuspendLayout()
    Me.toolStrip1.SuspendLayout()
    Me.panel2.SuspendLayout()
    Me.Panel5.SuspendLayout()
    Me.Panel8.SuspendLayout()
    Me.Panel7.SuspendLayout()
    Me.Panel6.SuspendLayout()
    CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.Panel4)
    Me.Panel1.Controls.Add(Me.Panel3)
    Me.Panel1.Controls.Add(Me.btn_Link)
    Me.Panel1.Controls.Add(Me.toolStrip1)
    Me.Panel1.Controls.Add(Me.panel2)
    Me.Panel1.Location = New System.Drawing.Point(12, 12)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(666, 533)
    Me.Panel1.TabIndex = 31
    '
    'Panel4
    '
    Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel4.Controls.Add(Me.lv_t_patient_insurance)
    Me.Panel4.Location = New System.Drawing.Point(3, 345)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(658, 183)
    Me.Panel4.TabIndex = 35
    '
    'lv_t_patient_insurance
    '
    Me.lv_t_patient_insurance.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lv_t_patient_insurance.FullRowSelect = True
    Me.lv_t_patient_insurance.GridLines = True
    Me.lv_t_patient_insurance.Location = New System.Drawing.Point(12, 0)
    Me.lv_t_patient_insurance.Name = "lv_t_patient_insurance"
    Me.lv_t_patient_insurance.Size = New System.Drawing.Size(635, 180)
    Me.lv_t_patient_insurance.TabIndex = 1
    Me.lv_t_patient_insurance.UseCompatibleStateImageBehavior = False
    Me.lv_t_patient_insurance.View = System.Windows.Forms.View.Details
    '
    'Panel3
    '
    Me.Panel3.BackgroundImage = My.Resources.Resources.title_form
    Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel3.Controls.Add(Me.Label12)
    Me.Panel3.Controls.Add(Me.Label19)
    Me.Panel3.Location = New System.Drawing.Point(3, 296)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(658, 44)
    Me.Panel3.TabIndex = 34
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label12.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label12.Location = New System.Drawing.Point(8, 6)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(51, 18)
    Me.Label12.TabIndex = 4
    Me.Label12.Text = "View"
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label19.Location = New System.Drawing.Point(9, 26)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(206, 13)
    Me.Label19.TabIndex = 3
    Me.Label19.Text = "View Patient Insurance Details"
    '
    'btn_Link
    '
    Me.btn_Link.BackColor = System.Drawing.Color.Transparent
    Me.btn_Link.Controls.Add(Me.dtpDate)
    Me.btn_Link.Controls.Add(Me.Label13)
    Me.btn_Link.Controls.Add(Me.txtRemarks)
    Me.btn_Link.Controls.Add(Me.txtClaimAmount)
    Me.btn_Link.Controls.Add(Me.txtCompanyPayDetails)
    Me.btn_Link.Controls.Add(Me.txtSumInsured)
    Me.btn_Link.Controls.Add(Me.txtPolicyHolderName)
    Me.btn_Link.Controls.Add(Me.txtRelation)
    Me.btn_Link.Controls.Add(Me.txtPolicyAmount)
    Me.btn_Link.Controls.Add(Me.txtInsuranceValidity)
    Me.btn_Link.Controls.Add(Me.txtPolicyNo)
    Me.btn_Link.Controls.Add(Me.txtPatientName)
    Me.btn_Link.Controls.Add(Me.txtMrdNo)
    Me.btn_Link.Controls.Add(Me.txtRecordID)
    Me.btn_Link.Controls.Add(Me.Label16)
    Me.btn_Link.Controls.Add(Me.Label2)
    Me.btn_Link.Controls.Add(Me.Label32)
    Me.btn_Link.Controls.Add(Me.Label29)
    Me.btn_Link.Controls.Add(Me.Label8)
    Me.btn_Link.Controls.Add(Me.cmbInsuranceCompany)
    Me.btn_Link.Controls.Add(Me.cmbInsuranceType)
    Me.btn_Link.Controls.Add(Me.cmbClaimSubmitted)
    Me.btn_Link.Controls.Add(Me.cmbCompanyPay)
    Me.btn_Link.Controls.Add(Me.Label31)
    Me.btn_Link.Controls.Add(Me.cmbPolicyType)
    Me.btn_Link.Controls.Add(Me.Label30)
    Me.btn_Link.Controls.Add(Me.Label14)
    Me.btn_Link.Controls.Add(Me.Label25)
    Me.btn_Link.Controls.Add(Me.Label24)
    Me.btn_Link.Controls.Add(Me.Label26)
    Me.btn_Link.Controls.Add(Me.Label15)
    Me.btn_Link.Controls.Add(Me.Label23)
    Me.btn_Link.Controls.Add(Me.Label17)
    Me.btn_Link.Controls.Add(Me.Label1)
    Me.btn_Link.Controls.Add(Me.Label10)
    Me.btn_Link.Controls.Add(Me.label11)
    Me.btn_Link.Location = New System.Drawing.Point(3, 84)
    Me.btn_Link.Name = "btn_Link"
    Me.btn_Link.Size = New System.Drawing.Size(658, 206)
    Me.btn_Link.TabIndex = 33
    Me.btn_Link.TabStop = False
    '
    'dtpDate
    '
    Me.dtpDate.CustomFormat = ""
    Me.dtpDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.dtpDate.Location = New System.Drawing.Point(339, 131)
    Me.dtpDate.Name = "dtpDate"
    Me.dtpDate.Size = New System.Drawing.Size(96, 21)
    Me.dtpDate.TabIndex = 38
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.Location = New System.Drawing.Point(341, 115)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(34, 13)
    Me.Label13.TabIndex = 37
    Me.Label13.Text = "Date"
    '
    'txtRemarks
    '
    Me.txtRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtRemarks.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRemarks.Location = New System.Drawing.Point(11, 177)
    Me.txtRemarks.Name = "txtRemarks"
    Me.txtRemarks.Size = New System.Drawing.Size(636, 22)
    Me.txtRemarks.TabIndex = 8
    '
    'txtClaimAmount
    '
    Me.txtClaimAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtClaimAmount.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtClaimAmount.Location = New System.Drawing.Point(441, 130)
    Me.txtClaimAmount.Name = "txtClaimAmount"
    Me.txtClaimAmount.Size = New System.Drawing.Size(117, 22)
    Me.txtClaimAmount.TabIndex = 7
    '
    'txtCompanyPayDetails
    '
    Me.txtCompanyPayDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtCompanyPayDetails.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCompanyPayDetails.Location = New System.Drawing.Point(209, 130)
    Me.txtCompanyPayDetails.Name = "txtCompanyPayDetails"
    Me.txtCompanyPayDetails.Size = New System.Drawing.Size(124, 22)
    Me.txtCompanyPayDetails.TabIndex = 7
    '
    'txtSumInsured
    '
    Me.txtSumInsured.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtSumInsured.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSumInsured.Location = New System.Drawing.Point(11, 131)
    Me.txtSumInsured.Name = "txtSumInsured"
    Me.txtSumInsured.Size = New System.Drawing.Size(83, 22)
    Me.txtSumInsured.TabIndex = 7
    '
    'txtPolicyHolderName
    '
    Me.txtPolicyHolderName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtPolicyHolderName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPolicyHolderName.Location = New System.Drawing.Point(441, 80)
    Me.txtPolicyHolderName.Name = "txtPolicyHolderName"
    Me.txtPolicyHolderName.Size = New System.Drawing.Size(117, 22)
    Me.txtPolicyHolderName.TabIndex = 4
    '
    'txtRelation
    '
    Me.txtRelation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtRelation.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRelation.Location = New System.Drawing.Point(562, 80)
    Me.txtRelation.Name = "txtRelation"
    Me.txtRelation.Size = New System.Drawing.Size(85, 22)
    Me.txtRelation.TabIndex = 4
    '
    'txtPolicyAmount
    '
    Me.txtPolicyAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtPolicyAmount.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPolicyAmount.Location = New System.Drawing.Point(339, 79)
    Me.txtPolicyAmount.Name = "txtPolicyAmount"
    Me.txtPolicyAmount.Size = New System.Drawing.Size(96, 22)
    Me.txtPolicyAmount.TabIndex = 4
    '
    'txtInsuranceValidity
    '
    Me.txtInsuranceValidity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtInsuranceValidity.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtInsuranceValidity.Location = New System.Drawing.Point(209, 79)
    Me.txtInsuranceValidity.Name = "txtInsuranceValidity"
    Me.txtInsuranceValidity.Size = New System.Drawing.Size(124, 22)
    Me.txtInsuranceValidity.TabIndex = 4
    '
    'txtPolicyNo
    '
    Me.txtPolicyNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtPolicyNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPolicyNo.Location = New System.Drawing.Point(100, 79)
    Me.txtPolicyNo.Name = "txtPolicyNo"
    Me.txtPolicyNo.Size = New System.Drawing.Size(103, 22)
    Me.txtPolicyNo.TabIndex = 4
    '
    'txtPatientName
    '
    Me.txtPatientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtPatientName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPatientName.Location = New System.Drawing.Point(189, 30)
    Me.txtPatientName.Name = "txtPatientName"
    Me.txtPatientName.ReadOnly = True
    Me.txtPatientName.Size = New System.Drawing.Size(144, 22)
    Me.txtPatientName.TabIndex = 14
    '
    'txtMrdNo
    '
    Me.txtMrdNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtMrdNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtMrdNo.Location = New System.Drawing.Point(100, 30)
    Me.txtMrdNo.Name = "txtMrdNo"
    Me.txtMrdNo.ReadOnly = True
    Me.txtMrdNo.Size = New System.Drawing.Size(83, 22)
    Me.txtMrdNo.TabIndex = 14
    '
    'txtRecordID
    '
    Me.txtRecordID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtRecordID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRecordID.Location = New System.Drawing.Point(11, 30)
    Me.txtRecordID.Name = "txtRecordID"
    Me.txtRecordID.ReadOnly = True
    Me.txtRecordID.Size = New System.Drawing.Size(83, 22)
    Me.txtRecordID.TabIndex = 14
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.Location = New System.Drawing.Point(441, 14)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(160, 13)
    Me.Label16.TabIndex = 16
    Me.Label16.Text = "Insurance Company Name"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(339, 15)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(96, 13)
    Me.Label2.TabIndex = 16
    Me.Label2.Text = "Insurance Type"
    '
    'Label32
    '
    Me.Label32.AutoSize = True
    Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label32.Location = New System.Drawing.Point(544, 116)
    Me.Label32.Name = "Label32"
    Me.Label32.Size = New System.Drawing.Size(102, 13)
    Me.Label32.TabIndex = 16
    Me.Label32.Text = "Claim Submitted"
    '
    'Label29
    '
    Me.Label29.AutoSize = True
    Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.Location = New System.Drawing.Point(101, 115)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(87, 13)
    Me.Label29.TabIndex = 16
    Me.Label29.Text = "Company Pay"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(11, 64)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(72, 13)
    Me.Label8.TabIndex = 16
    Me.Label8.Text = "Policy Type"
    '
    'cmbInsuranceCompany
    '
    Me.cmbInsuranceCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbInsuranceCompany.FormattingEnabled = True
    Me.cmbInsuranceCompany.Location = New System.Drawing.Point(441, 30)
    Me.cmbInsuranceCompany.Name = "cmbInsuranceCompany"
    Me.cmbInsuranceCompany.Size = New System.Drawing.Size(206, 21)
    Me.cmbInsuranceCompany.TabIndex = 3
    '
    'cmbInsuranceType
    '
    Me.cmbInsuranceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbInsuranceType.FormattingEnabled = True
    Me.cmbInsuranceType.Location = New System.Drawing.Point(339, 31)
    Me.cmbInsuranceType.Name = "cmbInsuranceType"
    Me.cmbInsuranceType.Size = New System.Drawing.Size(96, 21)
    Me.cmbInsuranceType.TabIndex = 3
    '
    'cmbClaimSubmitted
    '
    Me.cmbClaimSubmitted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbClaimSubmitted.FormattingEnabled = True
    Me.cmbClaimSubmitted.Items.AddRange(New Object() {"", "Yes", "No"})
    Me.cmbClaimSubmitted.Location = New System.Drawing.Point(562, 132)
    Me.cmbClaimSubmitted.Name = "cmbClaimSubmitted"
    Me.cmbClaimSubmitted.Size = New System.Drawing.Size(85, 21)
    Me.cmbClaimSubmitted.TabIndex = 3
    '
    'cmbCompanyPay
    '
    Me.cmbCompanyPay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbCompanyPay.FormattingEnabled = True
    Me.cmbCompanyPay.Items.AddRange(New Object() {"", "Yes", "No"})
    Me.cmbCompanyPay.Location = New System.Drawing.Point(100, 131)
    Me.cmbCompanyPay.Name = "cmbCompanyPay"
    Me.cmbCompanyPay.Size = New System.Drawing.Size(103, 21)
    Me.cmbCompanyPay.TabIndex = 3
    '
    'Label31
    '
    Me.Label31.AutoSize = True
    Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.Location = New System.Drawing.Point(439, 114)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(88, 13)
    Me.Label31.TabIndex = 7
    Me.Label31.Text = "Claim Amount"
    '
    'cmbPolicyType
    '
    Me.cmbPolicyType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbPolicyType.FormattingEnabled = True
    Me.cmbPolicyType.Location = New System.Drawing.Point(11, 80)
    Me.cmbPolicyType.Name = "cmbPolicyType"
    Me.cmbPolicyType.Size = New System.Drawing.Size(83, 21)
    Me.cmbPolicyType.TabIndex = 3
    '
    'Label30
    '
    Me.Label30.AutoSize = True
    Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label30.Location = New System.Drawing.Point(208, 114)
    Me.Label30.Name = "Label30"
    Me.Label30.Size = New System.Drawing.Size(87, 13)
    Me.Label30.TabIndex = 7
    Me.Label30.Text = "If Yes, Details"
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.Location = New System.Drawing.Point(14, 115)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(81, 13)
    Me.Label14.TabIndex = 7
    Me.Label14.Text = "Sum Insured"
    '
    'Label25
    '
    Me.Label25.AutoSize = True
    Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.Location = New System.Drawing.Point(13, 162)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(58, 13)
    Me.Label25.TabIndex = 7
    Me.Label25.Text = "Remarks"
    '
    'Label24
    '
    Me.Label24.AutoSize = True
    Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.Location = New System.Drawing.Point(440, 64)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(118, 13)
    Me.Label24.TabIndex = 7
    Me.Label24.Text = "Policy Holder Name"
    '
    'Label26
    '
    Me.Label26.AutoSize = True
    Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label26.Location = New System.Drawing.Point(561, 64)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(53, 13)
    Me.Label26.TabIndex = 7
    Me.Label26.Text = "Relation"
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.Location = New System.Drawing.Point(189, 14)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(83, 13)
    Me.Label15.TabIndex = 7
    Me.Label15.Text = "Patient Name"
    '
    'Label23
    '
    Me.Label23.AutoSize = True
    Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.Location = New System.Drawing.Point(338, 63)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(88, 13)
    Me.Label23.TabIndex = 7
    Me.Label23.Text = "Policy Amount"
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.Location = New System.Drawing.Point(208, 63)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(110, 13)
    Me.Label17.TabIndex = 7
    Me.Label17.Text = "Insurance Validity"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(100, 14)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(56, 13)
    Me.Label1.TabIndex = 7
    Me.Label1.Text = "MRD No."
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(102, 63)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(63, 13)
    Me.Label10.TabIndex = 7
    Me.Label10.Text = "Policy No."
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
    'toolStrip1
    '
    Me.toolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Add, Me.side1, Me.btn_Edit, Me.side2, Me.btn_Delete, Me.side3, Me.btn_Refresh, Me.side4, Me.btn_Cancel, Me.toolStripSeparator7, Me.btn_close})
    Me.toolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.toolStrip1.Name = "toolStrip1"
    Me.toolStrip1.Size = New System.Drawing.Size(664, 31)
    Me.toolStrip1.TabIndex = 32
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
    'panel2
    '
    Me.panel2.BackgroundImage = My.Resources.Resources.title_form
    Me.panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.panel2.Controls.Add(Me.label9)
    Me.panel2.Controls.Add(Me.lbl_Mode)
    Me.panel2.Controls.Add(Me.label7)
    Me.panel2.Controls.Add(Me.label6)
    Me.panel2.Controls.Add(Me.label3)
    Me.panel2.Controls.Add(Me.Label4)
    Me.panel2.Location = New System.Drawing.Point(3, 34)
    Me.panel2.Name = "panel2"
    Me.panel2.Size = New System.Drawing.Size(660, 44)
    Me.panel2.TabIndex = 31
    '
    'label9
    '
    Me.label9.AutoSize = True
    Me.label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.label9.Location = New System.Drawing.Point(8, 23)
    Me.label9.Name = "label9"
    Me.label9.Size = New System.Drawing.Size(67, 18)
    Me.label9.TabIndex = 8
    Me.label9.Text = "Details"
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
    Me.label3.Size = New System.Drawing.Size(97, 18)
    Me.label3.TabIndex = 4
    Me.label3.Text = "Insurance"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label4.Location = New System.Drawing.Point(107, 27)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(246, 13)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "Enter Patient Insurance Details Here"
    '
    'Panel5
    '
    Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
    Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel5.Controls.Add(Me.Panel8)
    Me.Panel5.Controls.Add(Me.Panel7)
    Me.Panel5.Controls.Add(Me.Panel6)
    Me.Panel5.Location = New System.Drawing.Point(686, 13)
    Me.Panel5.Name = "Panel5"
    Me.Panel5.Size = New System.Drawing.Size(450, 532)
    Me.Panel5.TabIndex = 32
    '
    'Panel8
    '
    Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel8.Controls.Add(Me.lv_patients)
    Me.Panel8.Controls.Add(Me.txtRecordNo)
    Me.Panel8.Location = New System.Drawing.Point(3, 128)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(442, 396)
    Me.Panel8.TabIndex = 39
    '
    'lv_patients
    '
    Me.lv_patients.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lv_patients.FullRowSelect = True
    Me.lv_patients.GridLines = True
    Me.lv_patients.Location = New System.Drawing.Point(8, 3)
    Me.lv_patients.Name = "lv_patients"
    Me.lv_patients.Size = New System.Drawing.Size(425, 390)
    Me.lv_patients.TabIndex = 1
    Me.lv_patients.UseCompatibleStateImageBehavior = False
    Me.lv_patients.View = System.Windows.Forms.View.Details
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
    Me.Panel7.Controls.Add(Me.dtp_S_Date)
    Me.Panel7.Controls.Add(Me.cmb_S_have_insurance)
    Me.Panel7.Controls.Add(Me.Label22)
    Me.Panel7.Controls.Add(Me.Label5)
    Me.Panel7.Controls.Add(Me.txt_S_MobileNo)
    Me.Panel7.Controls.Add(Me.Label33)
    Me.Panel7.Controls.Add(Me.txt_S_MRDNo)
    Me.Panel7.Controls.Add(Me.Label18)
    Me.Panel7.Location = New System.Drawing.Point(3, 53)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(442, 67)
    Me.Panel7.TabIndex = 38
    '
    'dtp_S_Date
    '
    Me.dtp_S_Date.CustomFormat = ""
    Me.dtp_S_Date.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dtp_S_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.dtp_S_Date.Location = New System.Drawing.Point(10, 29)
    Me.dtp_S_Date.Name = "dtp_S_Date"
    Me.dtp_S_Date.Size = New System.Drawing.Size(100, 21)
    Me.dtp_S_Date.TabIndex = 38
    '
    'cmb_S_have_insurance
    '
    Me.cmb_S_have_insurance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb_S_have_insurance.FormattingEnabled = True
    Me.cmb_S_have_insurance.Items.AddRange(New Object() {"", "Yes", "No"})
    Me.cmb_S_have_insurance.Location = New System.Drawing.Point(336, 29)
    Me.cmb_S_have_insurance.Name = "cmb_S_have_insurance"
    Me.cmb_S_have_insurance.Size = New System.Drawing.Size(96, 21)
    Me.cmb_S_have_insurance.TabIndex = 36
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.BackColor = System.Drawing.Color.Transparent
    Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label22.ForeColor = System.Drawing.Color.Black
    Me.Label22.Location = New System.Drawing.Point(336, 10)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(96, 13)
    Me.Label22.TabIndex = 34
    Me.Label22.Text = "Have Insurance"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(13, 10)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(95, 13)
    Me.Label5.TabIndex = 34
    Me.Label5.Text = "Admission Date"
    '
    'txt_S_MobileNo
    '
    Me.txt_S_MobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_S_MobileNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txt_S_MobileNo.Location = New System.Drawing.Point(207, 28)
    Me.txt_S_MobileNo.Name = "txt_S_MobileNo"
    Me.txt_S_MobileNo.Size = New System.Drawing.Size(123, 22)
    Me.txt_S_MobileNo.TabIndex = 4
    '
    'Label33
    '
    Me.Label33.AutoSize = True
    Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label33.Location = New System.Drawing.Point(206, 12)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(66, 13)
    Me.Label33.TabIndex = 7
    Me.Label33.Text = "Mobile No."
    '
    'txt_S_MRDNo
    '
    Me.txt_S_MRDNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txt_S_MRDNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txt_S_MRDNo.Location = New System.Drawing.Point(116, 28)
    Me.txt_S_MRDNo.Name = "txt_S_MRDNo"
    Me.txt_S_MRDNo.Size = New System.Drawing.Size(85, 22)
    Me.txt_S_MRDNo.TabIndex = 4
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.Location = New System.Drawing.Point(115, 12)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(52, 13)
    Me.Label18.TabIndex = 7
    Me.Label18.Text = "MRD No"
    '
    'Panel6
    '
    Me.Panel6.BackgroundImage = My.Resources.Resources.title_form
    Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel6.Controls.Add(Me.Label20)
    Me.Panel6.Controls.Add(Me.Label21)
    Me.Panel6.Location = New System.Drawing.Point(3, 3)
    Me.Panel6.Name = "Panel6"
    Me.Panel6.Size = New System.Drawing.Size(442, 44)
    Me.Panel6.TabIndex = 35
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label20.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label20.Location = New System.Drawing.Point(8, 6)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(69, 18)
    Me.Label20.TabIndex = 4
    Me.Label20.Text = "Search"
    '
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
    Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label21.Location = New System.Drawing.Point(9, 26)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(102, 13)
    Me.Label21.TabIndex = 3
    Me.Label21.Text = "Search Patient"
    '
    'err1
    '
    Me.err1.ContainerControl = Me
    '
    'frmPatientInsurance
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1148, 557)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Panel5)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmPatientInsurance"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Patient Insurance Details"
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.Panel4.ResumeLayout(False)
    Me.Panel3.ResumeLayout(False)
    Me.Panel3.PerformLayout()
    Me.btn_Link.ResumeLayout(False)
    Me.btn_Link.PerformLayout()
    Me.toolStrip1.ResumeLayout(False)
    Me.toolStrip1.PerformLayout()
    Me.panel2.ResumeLayout(False)
    Me.panel2.PerformLayout()
    Me.Panel5.ResumeLayout(False)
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
    Private WithEvents panel2 As System.Windows.Forms.Panel
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents lbl_Mode As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents btn_Link As System.Windows.Forms.GroupBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents txtSumInsured As System.Windows.Forms.TextBox
    Friend WithEvents txtPolicyNo As System.Windows.Forms.TextBox
    Friend WithEvents txtRecordID As System.Windows.Forms.TextBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents cmbPolicyType As System.Windows.Forms.ComboBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents lv_t_patient_insurance As System.Windows.Forms.ListView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Private WithEvents Panel6 As System.Windows.Forms.Panel
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Private WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtRecordNo As System.Windows.Forms.TextBox
    Private WithEvents lv_patients As System.Windows.Forms.ListView
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Private WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmb_S_have_insurance As System.Windows.Forms.ComboBox
    Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Private WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPolicyHolderName As System.Windows.Forms.TextBox
    Friend WithEvents txtPolicyAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtInsuranceValidity As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientName As System.Windows.Forms.TextBox
    Friend WithEvents txtMrdNo As System.Windows.Forms.TextBox
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents cmbInsuranceCompany As System.Windows.Forms.ComboBox
    Private WithEvents cmbInsuranceType As System.Windows.Forms.ComboBox
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label23 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtClaimAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyPayDetails As System.Windows.Forms.TextBox
    Friend WithEvents txtRelation As System.Windows.Forms.TextBox
    Private WithEvents Label32 As System.Windows.Forms.Label
    Private WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents cmbClaimSubmitted As System.Windows.Forms.ComboBox
    Private WithEvents cmbCompanyPay As System.Windows.Forms.ComboBox
    Private WithEvents Label31 As System.Windows.Forms.Label
    Private WithEvents Label30 As System.Windows.Forms.Label
    Private WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dtp_S_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt_S_MobileNo As System.Windows.Forms.TextBox
    Private WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt_S_MRDNo As System.Windows.Forms.TextBox
    Private WithEvents Label18 As System.Windows.Forms.Label
End Class
