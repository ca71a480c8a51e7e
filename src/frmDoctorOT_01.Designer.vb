<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoctorOT_01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDoctorOT_01))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lv_t_dchamber = New System.Windows.Forms.ListView()
        Me.btn_Link = New System.Windows.Forms.GroupBox()
        Me.lvInvestigationList = New System.Windows.Forms.ListView()
        Me.lvAdviceList = New System.Windows.Forms.ListView()
        Me.btnRemoveInvestigation = New System.Windows.Forms.Button()
        Me.btnRemoveFromList = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnAddInvestigation = New System.Windows.Forms.Button()
        Me.btnAddToList = New System.Windows.Forms.Button()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.txtAdvice = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbOTRequire = New System.Windows.Forms.ComboBox()
        Me.cmbDoctorName = New System.Windows.Forms.ComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtInvestigation = New System.Windows.Forms.TextBox()
        Me.txtInTime = New System.Windows.Forms.TextBox()
        Me.txtPeriphery = New System.Windows.Forms.TextBox()
        Me.txtVessels = New System.Windows.Forms.TextBox()
        Me.txtMacula = New System.Windows.Forms.TextBox()
        Me.txtCDR = New System.Windows.Forms.TextBox()
        Me.txtDisc = New System.Windows.Forms.TextBox()
        Me.txtFounds = New System.Windows.Forms.TextBox()
        Me.txtSerial = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtPatientName = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtMRDNo = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRecordID = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtSearchMobile = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtSearchMRD = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtRecordNo = New System.Windows.Forms.TextBox()
        Me.lvPatientList = New System.Windows.Forms.ListView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.btn_Link.SuspendLayout()
        Me.toolStrip1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.btn_Link)
        Me.Panel1.Controls.Add(Me.toolStrip1)
        Me.Panel1.Controls.Add(Me.panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(758, 533)
        Me.Panel1.TabIndex = 31
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.lv_t_dchamber)
        Me.Panel4.Location = New System.Drawing.Point(3, 404)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(750, 124)
        Me.Panel4.TabIndex = 35
        '
        'lv_t_dchamber
        '
        Me.lv_t_dchamber.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lv_t_dchamber.FullRowSelect = True
        Me.lv_t_dchamber.GridLines = True
        Me.lv_t_dchamber.Location = New System.Drawing.Point(3, 3)
        Me.lv_t_dchamber.Name = "lv_t_dchamber"
        Me.lv_t_dchamber.Size = New System.Drawing.Size(732, 116)
        Me.lv_t_dchamber.TabIndex = 1
        Me.lv_t_dchamber.UseCompatibleStateImageBehavior = False
        Me.lv_t_dchamber.View = System.Windows.Forms.View.Details
        '
        'btn_Link
        '
        Me.btn_Link.BackColor = System.Drawing.Color.Transparent
        Me.btn_Link.Controls.Add(Me.lvInvestigationList)
        Me.btn_Link.Controls.Add(Me.lvAdviceList)
        Me.btn_Link.Controls.Add(Me.btnRemoveInvestigation)
        Me.btn_Link.Controls.Add(Me.btnRemoveFromList)
        Me.btn_Link.Controls.Add(Me.Label27)
        Me.btn_Link.Controls.Add(Me.btnAddInvestigation)
        Me.btn_Link.Controls.Add(Me.btnAddToList)
        Me.btn_Link.Controls.Add(Me.txtRemarks)
        Me.btn_Link.Controls.Add(Me.txtAdvice)
        Me.btn_Link.Controls.Add(Me.Label24)
        Me.btn_Link.Controls.Add(Me.Label14)
        Me.btn_Link.Controls.Add(Me.cmbOTRequire)
        Me.btn_Link.Controls.Add(Me.cmbDoctorName)
        Me.btn_Link.Controls.Add(Me.dtpDate)
        Me.btn_Link.Controls.Add(Me.txtInvestigation)
        Me.btn_Link.Controls.Add(Me.txtInTime)
        Me.btn_Link.Controls.Add(Me.txtPeriphery)
        Me.btn_Link.Controls.Add(Me.txtVessels)
        Me.btn_Link.Controls.Add(Me.txtMacula)
        Me.btn_Link.Controls.Add(Me.txtCDR)
        Me.btn_Link.Controls.Add(Me.txtDisc)
        Me.btn_Link.Controls.Add(Me.txtFounds)
        Me.btn_Link.Controls.Add(Me.txtSerial)
        Me.btn_Link.Controls.Add(Me.Label26)
        Me.btn_Link.Controls.Add(Me.txtPatientName)
        Me.btn_Link.Controls.Add(Me.Label25)
        Me.btn_Link.Controls.Add(Me.txtMRDNo)
        Me.btn_Link.Controls.Add(Me.Label18)
        Me.btn_Link.Controls.Add(Me.txtRecordID)
        Me.btn_Link.Controls.Add(Me.Label28)
        Me.btn_Link.Controls.Add(Me.Label17)
        Me.btn_Link.Controls.Add(Me.Label16)
        Me.btn_Link.Controls.Add(Me.Label10)
        Me.btn_Link.Controls.Add(Me.Label5)
        Me.btn_Link.Controls.Add(Me.Label2)
        Me.btn_Link.Controls.Add(Me.Label15)
        Me.btn_Link.Controls.Add(Me.Label8)
        Me.btn_Link.Controls.Add(Me.Label13)
        Me.btn_Link.Controls.Add(Me.Label1)
        Me.btn_Link.Controls.Add(Me.label11)
        Me.btn_Link.Location = New System.Drawing.Point(3, 84)
        Me.btn_Link.Name = "btn_Link"
        Me.btn_Link.Size = New System.Drawing.Size(750, 265)
        Me.btn_Link.TabIndex = 1
        Me.btn_Link.TabStop = False
        '
        'lvInvestigationList
        '
        Me.lvInvestigationList.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvInvestigationList.FullRowSelect = True
        Me.lvInvestigationList.GridLines = True
        Me.lvInvestigationList.Location = New System.Drawing.Point(12, 153)
        Me.lvInvestigationList.Name = "lvInvestigationList"
        Me.lvInvestigationList.Size = New System.Drawing.Size(357, 80)
        Me.lvInvestigationList.TabIndex = 43
        Me.lvInvestigationList.UseCompatibleStateImageBehavior = False
        Me.lvInvestigationList.View = System.Windows.Forms.View.Details
        '
        'lvAdviceList
        '
        Me.lvAdviceList.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAdviceList.FullRowSelect = True
        Me.lvAdviceList.GridLines = True
        Me.lvAdviceList.Location = New System.Drawing.Point(378, 153)
        Me.lvAdviceList.Name = "lvAdviceList"
        Me.lvAdviceList.Size = New System.Drawing.Size(366, 80)
        Me.lvAdviceList.TabIndex = 43
        Me.lvAdviceList.UseCompatibleStateImageBehavior = False
        Me.lvAdviceList.View = System.Windows.Forms.View.Details
        '
        'btnRemoveInvestigation
        '
        Me.btnRemoveInvestigation.Location = New System.Drawing.Point(339, 124)
        Me.btnRemoveInvestigation.Name = "btnRemoveInvestigation"
        Me.btnRemoveInvestigation.Size = New System.Drawing.Size(32, 25)
        Me.btnRemoveInvestigation.TabIndex = 42
        Me.btnRemoveInvestigation.Text = "-"
        Me.btnRemoveInvestigation.UseVisualStyleBackColor = True
        '
        'btnRemoveFromList
        '
        Me.btnRemoveFromList.Location = New System.Drawing.Point(712, 124)
        Me.btnRemoveFromList.Name = "btnRemoveFromList"
        Me.btnRemoveFromList.Size = New System.Drawing.Size(32, 25)
        Me.btnRemoveFromList.TabIndex = 42
        Me.btnRemoveFromList.Text = "-"
        Me.btnRemoveFromList.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(164, 240)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Remarks"
        '
        'btnAddInvestigation
        '
        Me.btnAddInvestigation.Location = New System.Drawing.Point(301, 124)
        Me.btnAddInvestigation.Name = "btnAddInvestigation"
        Me.btnAddInvestigation.Size = New System.Drawing.Size(32, 25)
        Me.btnAddInvestigation.TabIndex = 41
        Me.btnAddInvestigation.Text = "+"
        Me.btnAddInvestigation.UseVisualStyleBackColor = True
        '
        'btnAddToList
        '
        Me.btnAddToList.Location = New System.Drawing.Point(674, 124)
        Me.btnAddToList.Name = "btnAddToList"
        Me.btnAddToList.Size = New System.Drawing.Size(32, 25)
        Me.btnAddToList.TabIndex = 41
        Me.btnAddToList.Text = "+"
        Me.btnAddToList.UseVisualStyleBackColor = True
        '
        'txtRemarks
        '
        Me.txtRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Location = New System.Drawing.Point(227, 237)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(517, 22)
        Me.txtRemarks.TabIndex = 10
        '
        'txtAdvice
        '
        Me.txtAdvice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdvice.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdvice.Location = New System.Drawing.Point(377, 127)
        Me.txtAdvice.Name = "txtAdvice"
        Me.txtAdvice.Size = New System.Drawing.Size(291, 22)
        Me.txtAdvice.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(378, 108)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 40
        Me.Label24.Text = "Advice List"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(97, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Date"
        '
        'cmbOTRequire
        '
        Me.cmbOTRequire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOTRequire.FormattingEnabled = True
        Me.cmbOTRequire.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbOTRequire.Location = New System.Drawing.Point(82, 237)
        Me.cmbOTRequire.Name = "cmbOTRequire"
        Me.cmbOTRequire.Size = New System.Drawing.Size(80, 21)
        Me.cmbOTRequire.TabIndex = 9
        '
        'cmbDoctorName
        '
        Me.cmbDoctorName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoctorName.FormattingEnabled = True
        Me.cmbDoctorName.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cmbDoctorName.Location = New System.Drawing.Point(528, 30)
        Me.cmbDoctorName.Name = "cmbDoctorName"
        Me.cmbDoctorName.Size = New System.Drawing.Size(216, 21)
        Me.cmbDoctorName.TabIndex = 36
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDate.Location = New System.Drawing.Point(82, 30)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(115, 20)
        Me.dtpDate.TabIndex = 15
        Me.dtpDate.TabStop = False
        '
        'txtInvestigation
        '
        Me.txtInvestigation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvestigation.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvestigation.Location = New System.Drawing.Point(11, 127)
        Me.txtInvestigation.Name = "txtInvestigation"
        Me.txtInvestigation.Size = New System.Drawing.Size(284, 22)
        Me.txtInvestigation.TabIndex = 7
        '
        'txtInTime
        '
        Me.txtInTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInTime.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInTime.Location = New System.Drawing.Point(82, 77)
        Me.txtInTime.Name = "txtInTime"
        Me.txtInTime.Size = New System.Drawing.Size(115, 22)
        Me.txtInTime.TabIndex = 0
        '
        'txtPeriphery
        '
        Me.txtPeriphery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPeriphery.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeriphery.Location = New System.Drawing.Point(633, 77)
        Me.txtPeriphery.Name = "txtPeriphery"
        Me.txtPeriphery.Size = New System.Drawing.Size(111, 22)
        Me.txtPeriphery.TabIndex = 6
        '
        'txtVessels
        '
        Me.txtVessels.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVessels.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVessels.Location = New System.Drawing.Point(547, 77)
        Me.txtVessels.Name = "txtVessels"
        Me.txtVessels.Size = New System.Drawing.Size(80, 22)
        Me.txtVessels.TabIndex = 5
        '
        'txtMacula
        '
        Me.txtMacula.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMacula.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacula.Location = New System.Drawing.Point(461, 77)
        Me.txtMacula.Name = "txtMacula"
        Me.txtMacula.Size = New System.Drawing.Size(80, 22)
        Me.txtMacula.TabIndex = 4
        '
        'txtCDR
        '
        Me.txtCDR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCDR.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDR.Location = New System.Drawing.Point(375, 77)
        Me.txtCDR.Name = "txtCDR"
        Me.txtCDR.Size = New System.Drawing.Size(80, 22)
        Me.txtCDR.TabIndex = 3
        '
        'txtDisc
        '
        Me.txtDisc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDisc.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisc.Location = New System.Drawing.Point(289, 77)
        Me.txtDisc.Name = "txtDisc"
        Me.txtDisc.Size = New System.Drawing.Size(80, 22)
        Me.txtDisc.TabIndex = 2
        '
        'txtFounds
        '
        Me.txtFounds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFounds.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFounds.Location = New System.Drawing.Point(203, 77)
        Me.txtFounds.Name = "txtFounds"
        Me.txtFounds.Size = New System.Drawing.Size(80, 22)
        Me.txtFounds.TabIndex = 1
        '
        'txtSerial
        '
        Me.txtSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerial.Location = New System.Drawing.Point(11, 77)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(65, 22)
        Me.txtSerial.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(630, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 13)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "Periphery"
        '
        'txtPatientName
        '
        Me.txtPatientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPatientName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPatientName.Location = New System.Drawing.Point(323, 28)
        Me.txtPatientName.Name = "txtPatientName"
        Me.txtPatientName.ReadOnly = True
        Me.txtPatientName.Size = New System.Drawing.Size(199, 22)
        Me.txtPatientName.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(547, 61)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Vessels"
        '
        'txtMRDNo
        '
        Me.txtMRDNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMRDNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRDNo.Location = New System.Drawing.Point(203, 28)
        Me.txtMRDNo.Name = "txtMRDNo"
        Me.txtMRDNo.ReadOnly = True
        Me.txtMRDNo.Size = New System.Drawing.Size(114, 22)
        Me.txtMRDNo.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(461, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Macula"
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
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 240)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 13)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "OT Require"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(375, 61)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "CDR"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(529, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Doctor Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(289, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Disc"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Diagnosis"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(203, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fundus"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(323, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Patient Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Serial"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(203, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "MRD No"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "In Time"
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
        Me.toolStrip1.Size = New System.Drawing.Size(756, 31)
        Me.toolStrip1.TabIndex = 0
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
        Me.panel2.Size = New System.Drawing.Size(750, 44)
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
        Me.label9.Size = New System.Drawing.Size(69, 18)
        Me.label9.TabIndex = 8
        Me.label9.Text = "Report"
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
        Me.label3.Size = New System.Drawing.Size(187, 18)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Doctor Investigation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(117, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Enter Doctor's Investigation Report"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.title_form
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Location = New System.Drawing.Point(3, 355)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(750, 44)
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
        Me.Label19.Size = New System.Drawing.Size(233, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "View Doctor's Investigation Report"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ListView1)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(776, 13)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(450, 532)
        Me.Panel5.TabIndex = 32
        '
        'ListView1
        '
        Me.ListView1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.Location = New System.Drawing.Point(3, 53)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(442, 198)
        Me.ListView1.TabIndex = 41
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.title_form
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.txtSearchMobile)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.txtSearchMRD)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Location = New System.Drawing.Point(3, 257)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(442, 44)
        Me.Panel9.TabIndex = 40
        '
        'txtSearchMobile
        '
        Me.txtSearchMobile.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtSearchMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchMobile.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMobile.Location = New System.Drawing.Point(271, 21)
        Me.txtSearchMobile.Name = "txtSearchMobile"
        Me.txtSearchMobile.Size = New System.Drawing.Size(138, 22)
        Me.txtSearchMobile.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Coral
        Me.Label32.Location = New System.Drawing.Point(271, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 14)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Mobile No."
        '
        'txtSearchMRD
        '
        Me.txtSearchMRD.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtSearchMRD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchMRD.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMRD.Location = New System.Drawing.Point(142, 21)
        Me.txtSearchMRD.Name = "txtSearchMRD"
        Me.txtSearchMRD.Size = New System.Drawing.Size(130, 22)
        Me.txtSearchMRD.TabIndex = 8
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Coral
        Me.Label33.Location = New System.Drawing.Point(141, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "MRD No."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label22.Location = New System.Drawing.Point(8, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 18)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Patient"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(60, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Lists"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.txtRecordNo)
        Me.Panel8.Controls.Add(Me.lvPatientList)
        Me.Panel8.Location = New System.Drawing.Point(3, 307)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(442, 220)
        Me.Panel8.TabIndex = 0
        '
        'txtRecordNo
        '
        Me.txtRecordNo.Location = New System.Drawing.Point(484, 186)
        Me.txtRecordNo.Name = "txtRecordNo"
        Me.txtRecordNo.Size = New System.Drawing.Size(100, 20)
        Me.txtRecordNo.TabIndex = 2
        Me.txtRecordNo.Visible = False
        '
        'lvPatientList
        '
        Me.lvPatientList.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvPatientList.FullRowSelect = True
        Me.lvPatientList.GridLines = True
        Me.lvPatientList.Location = New System.Drawing.Point(9, 8)
        Me.lvPatientList.Name = "lvPatientList"
        Me.lvPatientList.Size = New System.Drawing.Size(425, 209)
        Me.lvPatientList.TabIndex = 1
        Me.lvPatientList.UseCompatibleStateImageBehavior = False
        Me.lvPatientList.View = System.Windows.Forms.View.Details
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
        Me.Label20.Size = New System.Drawing.Size(71, 18)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Patient"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(60, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Details"
        '
        'err1
        '
        Me.err1.ContainerControl = Me
        '
        'frmDoctorOT_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1234, 557)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDoctorOT_01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctor's Investigation Report"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.btn_Link.ResumeLayout(False)
        Me.btn_Link.PerformLayout()
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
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
    Friend WithEvents txtInTime As System.Windows.Forms.TextBox
    Friend WithEvents txtRecordID As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents lv_t_dchamber As System.Windows.Forms.ListView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Private WithEvents Panel6 As System.Windows.Forms.Panel
    Private WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtRecordNo As System.Windows.Forms.TextBox
    Private WithEvents lvPatientList As System.Windows.Forms.ListView
    Friend WithEvents txtInvestigation As System.Windows.Forms.TextBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSerial As System.Windows.Forms.TextBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtMRDNo As System.Windows.Forms.TextBox
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPatientName As System.Windows.Forms.TextBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbDoctorName As System.Windows.Forms.ComboBox
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPeriphery As System.Windows.Forms.TextBox
    Friend WithEvents txtVessels As System.Windows.Forms.TextBox
    Friend WithEvents txtMacula As System.Windows.Forms.TextBox
    Friend WithEvents txtCDR As System.Windows.Forms.TextBox
    Friend WithEvents txtDisc As System.Windows.Forms.TextBox
    Private WithEvents Label26 As System.Windows.Forms.Label
    Private WithEvents Label25 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbOTRequire As System.Windows.Forms.ComboBox
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Private WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtFounds As System.Windows.Forms.TextBox
    Private WithEvents Panel9 As System.Windows.Forms.Panel
    Private WithEvents Label22 As System.Windows.Forms.Label
    Private WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Private WithEvents lvAdviceList As System.Windows.Forms.ListView
    Friend WithEvents btnRemoveFromList As System.Windows.Forms.Button
    Friend WithEvents btnAddToList As System.Windows.Forms.Button
    Friend WithEvents txtAdvice As System.Windows.Forms.TextBox
    Private WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents lvInvestigationList As System.Windows.Forms.ListView
    Friend WithEvents btnRemoveInvestigation As System.Windows.Forms.Button
    Friend WithEvents btnAddInvestigation As System.Windows.Forms.Button
    Friend WithEvents txtSearchMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtSearchMRD As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class
