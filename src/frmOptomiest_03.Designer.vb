Partial Class frmOptomiest_03
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptomiest_03))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lvPatientList = New System.Windows.Forms.ListView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtDistantDirectOphOs = New System.Windows.Forms.TextBox()
        Me.txtPfOs = New System.Windows.Forms.TextBox()
        Me.txtAbnormalHeadPosture = New System.Windows.Forms.TextBox()
        Me.txtDistantDirectOphOd = New System.Windows.Forms.TextBox()
        Me.txtDuctOs = New System.Windows.Forms.TextBox()
        Me.txtDuctOd = New System.Windows.Forms.TextBox()
        Me.txtPfOd = New System.Windows.Forms.TextBox()
        Me.txtOcularMuscle = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtExternalExm = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAllergy = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtCOphMed = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCSysMed = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPastHistory = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtOther_Complain = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chk_other = New System.Windows.Forms.CheckBox()
        Me.chk_itching = New System.Windows.Forms.CheckBox()
        Me.chk_Watering = New System.Windows.Forms.CheckBox()
        Me.chk_irritation = New System.Windows.Forms.CheckBox()
        Me.chk_Headache = New System.Windows.Forms.CheckBox()
        Me.chk_Discharge = New System.Windows.Forms.CheckBox()
        Me.chk_Photophobia = New System.Windows.Forms.CheckBox()
        Me.chk_Rednesss = New System.Windows.Forms.CheckBox()
        Me.chk_Pain = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtInTime = New System.Windows.Forms.TextBox()
        Me.txtSerial = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbOptomiestName = New System.Windows.Forms.ComboBox()
        Me.dtpOptomDate = New System.Windows.Forms.DateTimePicker()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtPatientName = New System.Windows.Forms.TextBox()
        Me.txtMrdNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.txtRecordID = New System.Windows.Forms.TextBox()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.txtPLePd = New System.Windows.Forms.TextBox()
        Me.txtPLeNv = New System.Windows.Forms.TextBox()
        Me.txtPLeAdd = New System.Windows.Forms.TextBox()
        Me.txtPLePrism = New System.Windows.Forms.TextBox()
        Me.txtPLeVn = New System.Windows.Forms.TextBox()
        Me.txtPRePd = New System.Windows.Forms.TextBox()
        Me.txtPReNv = New System.Windows.Forms.TextBox()
        Me.txtPReAdd = New System.Windows.Forms.TextBox()
        Me.txtPRePrism = New System.Windows.Forms.TextBox()
        Me.txtPReVn = New System.Windows.Forms.TextBox()
        Me.txtPLeAxis = New System.Windows.Forms.TextBox()
        Me.txtPReAxis = New System.Windows.Forms.TextBox()
        Me.txtPLeDcyl = New System.Windows.Forms.TextBox()
        Me.txtPReDcyl = New System.Windows.Forms.TextBox()
        Me.txtPLeDsph = New System.Windows.Forms.TextBox()
        Me.txtPReDsph = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtLePd = New System.Windows.Forms.TextBox()
        Me.txtLeNv = New System.Windows.Forms.TextBox()
        Me.txtLeAdd = New System.Windows.Forms.TextBox()
        Me.txtLePrism = New System.Windows.Forms.TextBox()
        Me.txtLeVn = New System.Windows.Forms.TextBox()
        Me.txtRePd = New System.Windows.Forms.TextBox()
        Me.txtReNv = New System.Windows.Forms.TextBox()
        Me.txtReAdd = New System.Windows.Forms.TextBox()
        Me.txtRePrism = New System.Windows.Forms.TextBox()
        Me.txtReVn = New System.Windows.Forms.TextBox()
        Me.txtLeAxis = New System.Windows.Forms.TextBox()
        Me.txtReAxis = New System.Windows.Forms.TextBox()
        Me.txtLeDcyl = New System.Windows.Forms.TextBox()
        Me.txtReDcyl = New System.Windows.Forms.TextBox()
        Me.txtLeDsph = New System.Windows.Forms.TextBox()
        Me.txtReDsph = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.lv_t_optom_1 = New System.Windows.Forms.ListView()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtBp = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtNpd = New System.Windows.Forms.TextBox()
        Me.txtDilateL = New System.Windows.Forms.TextBox()
        Me.txtDilateR = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtUs = New System.Windows.Forms.TextBox()
        Me.txtSyrL = New System.Windows.Forms.TextBox()
        Me.txtTnL = New System.Windows.Forms.TextBox()
        Me.txtSyrR = New System.Windows.Forms.TextBox()
        Me.txtTnR = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtLeNct = New System.Windows.Forms.TextBox()
        Me.txtLeSt = New System.Windows.Forms.TextBox()
        Me.txtLeAt = New System.Windows.Forms.TextBox()
        Me.txtReSt = New System.Windows.Forms.TextBox()
        Me.txtReAt = New System.Windows.Forms.TextBox()
        Me.txtReNct = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtLeUnaided = New System.Windows.Forms.TextBox()
        Me.txtLePinhole = New System.Windows.Forms.TextBox()
        Me.txtLeGlass = New System.Windows.Forms.TextBox()
        Me.txtRePinhole = New System.Windows.Forms.TextBox()
        Me.txtReGlass = New System.Windows.Forms.TextBox()
        Me.txtReUnaided = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtRegurationL = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtFieldTestingOs = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFieldTestingOd = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtRegurationR = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.toolStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1162, 608)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.lvPatientList)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.panel2)
        Me.TabPage1.Controls.Add(Me.toolStrip1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1154, 582)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Step - I"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lvPatientList
        '
        Me.lvPatientList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvPatientList.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvPatientList.FullRowSelect = True
        Me.lvPatientList.GridLines = True
        Me.lvPatientList.Location = New System.Drawing.Point(7, 468)
        Me.lvPatientList.Name = "lvPatientList"
        Me.lvPatientList.Size = New System.Drawing.Size(1139, 106)
        Me.lvPatientList.TabIndex = 36
        Me.lvPatientList.UseCompatibleStateImageBehavior = False
        Me.lvPatientList.View = System.Windows.Forms.View.Details
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.txtDistantDirectOphOs)
        Me.Panel4.Controls.Add(Me.txtPfOs)
        Me.Panel4.Controls.Add(Me.txtAbnormalHeadPosture)
        Me.Panel4.Controls.Add(Me.txtDistantDirectOphOd)
        Me.Panel4.Controls.Add(Me.txtDuctOs)
        Me.Panel4.Controls.Add(Me.txtDuctOd)
        Me.Panel4.Controls.Add(Me.txtPfOd)
        Me.Panel4.Controls.Add(Me.txtOcularMuscle)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.txtExternalExm)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.txtAllergy)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.txtCOphMed)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.txtCSysMed)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.txtPastHistory)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Location = New System.Drawing.Point(3, 186)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1146, 276)
        Me.Panel4.TabIndex = 35
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1010, 199)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 65)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Next Page"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtDistantDirectOphOs
        '
        Me.txtDistantDirectOphOs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistantDirectOphOs.Location = New System.Drawing.Point(855, 147)
        Me.txtDistantDirectOphOs.Multiline = True
        Me.txtDistantDirectOphOs.Name = "txtDistantDirectOphOs"
        Me.txtDistantDirectOphOs.Size = New System.Drawing.Size(275, 33)
        Me.txtDistantDirectOphOs.TabIndex = 9
        '
        'txtPfOs
        '
        Me.txtPfOs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPfOs.Location = New System.Drawing.Point(852, 92)
        Me.txtPfOs.Multiline = True
        Me.txtPfOs.Name = "txtPfOs"
        Me.txtPfOs.Size = New System.Drawing.Size(275, 33)
        Me.txtPfOs.TabIndex = 6
        '
        'txtAbnormalHeadPosture
        '
        Me.txtAbnormalHeadPosture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAbnormalHeadPosture.Location = New System.Drawing.Point(9, 201)
        Me.txtAbnormalHeadPosture.Multiline = True
        Me.txtAbnormalHeadPosture.Name = "txtAbnormalHeadPosture"
        Me.txtAbnormalHeadPosture.Size = New System.Drawing.Size(556, 69)
        Me.txtAbnormalHeadPosture.TabIndex = 10
        '
        'txtDistantDirectOphOd
        '
        Me.txtDistantDirectOphOd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistantDirectOphOd.Location = New System.Drawing.Point(574, 147)
        Me.txtDistantDirectOphOd.Multiline = True
        Me.txtDistantDirectOphOd.Name = "txtDistantDirectOphOd"
        Me.txtDistantDirectOphOd.Size = New System.Drawing.Size(275, 33)
        Me.txtDistantDirectOphOd.TabIndex = 8
        '
        'txtDuctOs
        '
        Me.txtDuctOs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDuctOs.Location = New System.Drawing.Point(855, 220)
        Me.txtDuctOs.Multiline = True
        Me.txtDuctOs.Name = "txtDuctOs"
        Me.txtDuctOs.Size = New System.Drawing.Size(149, 33)
        Me.txtDuctOs.TabIndex = 12
        '
        'txtDuctOd
        '
        Me.txtDuctOd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDuctOd.Location = New System.Drawing.Point(574, 220)
        Me.txtDuctOd.Multiline = True
        Me.txtDuctOd.Name = "txtDuctOd"
        Me.txtDuctOd.Size = New System.Drawing.Size(275, 33)
        Me.txtDuctOd.TabIndex = 11
        '
        'txtPfOd
        '
        Me.txtPfOd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPfOd.Location = New System.Drawing.Point(571, 92)
        Me.txtPfOd.Multiline = True
        Me.txtPfOd.Name = "txtPfOd"
        Me.txtPfOd.Size = New System.Drawing.Size(275, 33)
        Me.txtPfOd.TabIndex = 5
        '
        'txtOcularMuscle
        '
        Me.txtOcularMuscle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOcularMuscle.Location = New System.Drawing.Point(159, 131)
        Me.txtOcularMuscle.Multiline = True
        Me.txtOcularMuscle.Name = "txtOcularMuscle"
        Me.txtOcularMuscle.Size = New System.Drawing.Size(406, 49)
        Me.txtOcularMuscle.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(855, 131)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(208, 13)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Distant Direct Ophthalmoscopy"
        '
        'txtExternalExm
        '
        Me.txtExternalExm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExternalExm.Location = New System.Drawing.Point(159, 76)
        Me.txtExternalExm.Multiline = True
        Me.txtExternalExm.Name = "txtExternalExm"
        Me.txtExternalExm.Size = New System.Drawing.Size(406, 49)
        Me.txtExternalExm.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(852, 76)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(125, 13)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Pupillary Function"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(1073, 131)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 13)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "OS"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(980, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "OS"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(791, 131)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 13)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "OD"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 185)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(417, 13)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Abnomal Head Posture / Head movements / Nystagmus, if any"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(698, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "OD"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(855, 204)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "Duct : OS"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(574, 131)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(208, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Distant Direct Ophthalmoscopy"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(670, 204)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "Duct : OD"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(149, 13)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Ocular Muscle Motility"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(571, 76)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 13)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Pupillary Function"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "External Examination"
        '
        'txtAllergy
        '
        Me.txtAllergy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllergy.Location = New System.Drawing.Point(852, 21)
        Me.txtAllergy.Multiline = True
        Me.txtAllergy.Name = "txtAllergy"
        Me.txtAllergy.Size = New System.Drawing.Size(275, 49)
        Me.txtAllergy.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(849, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(224, 13)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Allergy to any Drugs / Substance"
        '
        'txtCOphMed
        '
        Me.txtCOphMed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCOphMed.Location = New System.Drawing.Point(571, 21)
        Me.txtCOphMed.Multiline = True
        Me.txtCOphMed.Name = "txtCOphMed"
        Me.txtCOphMed.Size = New System.Drawing.Size(275, 49)
        Me.txtCOphMed.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(568, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(259, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Current Ophthalmic Medications, if any"
        '
        'txtCSysMed
        '
        Me.txtCSysMed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCSysMed.Location = New System.Drawing.Point(290, 21)
        Me.txtCSysMed.Multiline = True
        Me.txtCSysMed.Name = "txtCSysMed"
        Me.txtCSysMed.Size = New System.Drawing.Size(275, 49)
        Me.txtCSysMed.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(287, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(258, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Current Systemetic Medications, if any"
        '
        'txtPastHistory
        '
        Me.txtPastHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPastHistory.Location = New System.Drawing.Point(9, 21)
        Me.txtPastHistory.Multiline = True
        Me.txtPastHistory.Name = "txtPastHistory"
        Me.txtPastHistory.Size = New System.Drawing.Size(275, 49)
        Me.txtPastHistory.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Past History"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtOther_Complain)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.chk_other)
        Me.Panel3.Controls.Add(Me.chk_itching)
        Me.Panel3.Controls.Add(Me.chk_Watering)
        Me.Panel3.Controls.Add(Me.chk_irritation)
        Me.Panel3.Controls.Add(Me.chk_Headache)
        Me.Panel3.Controls.Add(Me.chk_Discharge)
        Me.Panel3.Controls.Add(Me.chk_Photophobia)
        Me.Panel3.Controls.Add(Me.chk_Rednesss)
        Me.Panel3.Controls.Add(Me.chk_Pain)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 118)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1146, 62)
        Me.Panel3.TabIndex = 34
        '
        'txtOther_Complain
        '
        Me.txtOther_Complain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOther_Complain.Location = New System.Drawing.Point(146, 32)
        Me.txtOther_Complain.Name = "txtOther_Complain"
        Me.txtOther_Complain.Size = New System.Drawing.Size(348, 20)
        Me.txtOther_Complain.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 13)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Other Complain"
        '
        'chk_other
        '
        Me.chk_other.AutoSize = True
        Me.chk_other.BackColor = System.Drawing.Color.Transparent
        Me.chk_other.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_other.Location = New System.Drawing.Point(874, 5)
        Me.chk_other.Name = "chk_other"
        Me.chk_other.Size = New System.Drawing.Size(62, 17)
        Me.chk_other.TabIndex = 8
        Me.chk_other.Text = "Other"
        Me.chk_other.UseVisualStyleBackColor = False
        '
        'chk_itching
        '
        Me.chk_itching.AutoSize = True
        Me.chk_itching.BackColor = System.Drawing.Color.Transparent
        Me.chk_itching.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_itching.Location = New System.Drawing.Point(796, 5)
        Me.chk_itching.Name = "chk_itching"
        Me.chk_itching.Size = New System.Drawing.Size(72, 17)
        Me.chk_itching.TabIndex = 7
        Me.chk_itching.Text = "Itching"
        Me.chk_itching.UseVisualStyleBackColor = False
        '
        'chk_Watering
        '
        Me.chk_Watering.AutoSize = True
        Me.chk_Watering.BackColor = System.Drawing.Color.Transparent
        Me.chk_Watering.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Watering.Location = New System.Drawing.Point(500, 6)
        Me.chk_Watering.Name = "chk_Watering"
        Me.chk_Watering.Size = New System.Drawing.Size(85, 17)
        Me.chk_Watering.TabIndex = 4
        Me.chk_Watering.Text = "Watering"
        Me.chk_Watering.UseVisualStyleBackColor = False
        '
        'chk_irritation
        '
        Me.chk_irritation.AutoSize = True
        Me.chk_irritation.BackColor = System.Drawing.Color.Transparent
        Me.chk_irritation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_irritation.Location = New System.Drawing.Point(704, 6)
        Me.chk_irritation.Name = "chk_irritation"
        Me.chk_irritation.Size = New System.Drawing.Size(86, 17)
        Me.chk_irritation.TabIndex = 6
        Me.chk_irritation.Text = "Irritation"
        Me.chk_irritation.UseVisualStyleBackColor = False
        '
        'chk_Headache
        '
        Me.chk_Headache.AutoSize = True
        Me.chk_Headache.BackColor = System.Drawing.Color.Transparent
        Me.chk_Headache.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Headache.Location = New System.Drawing.Point(404, 9)
        Me.chk_Headache.Name = "chk_Headache"
        Me.chk_Headache.Size = New System.Drawing.Size(90, 17)
        Me.chk_Headache.TabIndex = 3
        Me.chk_Headache.Text = "Headache"
        Me.chk_Headache.UseVisualStyleBackColor = False
        '
        'chk_Discharge
        '
        Me.chk_Discharge.AutoSize = True
        Me.chk_Discharge.BackColor = System.Drawing.Color.Transparent
        Me.chk_Discharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Discharge.Location = New System.Drawing.Point(307, 9)
        Me.chk_Discharge.Name = "chk_Discharge"
        Me.chk_Discharge.Size = New System.Drawing.Size(91, 17)
        Me.chk_Discharge.TabIndex = 2
        Me.chk_Discharge.Text = "Discharge"
        Me.chk_Discharge.UseVisualStyleBackColor = False
        '
        'chk_Photophobia
        '
        Me.chk_Photophobia.AutoSize = True
        Me.chk_Photophobia.BackColor = System.Drawing.Color.Transparent
        Me.chk_Photophobia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Photophobia.Location = New System.Drawing.Point(591, 6)
        Me.chk_Photophobia.Name = "chk_Photophobia"
        Me.chk_Photophobia.Size = New System.Drawing.Size(107, 17)
        Me.chk_Photophobia.TabIndex = 5
        Me.chk_Photophobia.Text = "Photophobia"
        Me.chk_Photophobia.UseVisualStyleBackColor = False
        '
        'chk_Rednesss
        '
        Me.chk_Rednesss.AutoSize = True
        Me.chk_Rednesss.BackColor = System.Drawing.Color.Transparent
        Me.chk_Rednesss.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Rednesss.Location = New System.Drawing.Point(221, 10)
        Me.chk_Rednesss.Name = "chk_Rednesss"
        Me.chk_Rednesss.Size = New System.Drawing.Size(80, 17)
        Me.chk_Rednesss.TabIndex = 1
        Me.chk_Rednesss.Text = "Redness"
        Me.chk_Rednesss.UseVisualStyleBackColor = False
        '
        'chk_Pain
        '
        Me.chk_Pain.AutoSize = True
        Me.chk_Pain.BackColor = System.Drawing.Color.Transparent
        Me.chk_Pain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Pain.Location = New System.Drawing.Point(146, 10)
        Me.chk_Pain.Name = "chk_Pain"
        Me.chk_Pain.Size = New System.Drawing.Size(54, 17)
        Me.chk_Pain.TabIndex = 0
        Me.chk_Pain.Text = "Pain"
        Me.chk_Pain.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Type of Complain"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Turquoise
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtInTime)
        Me.Panel1.Controls.Add(Me.txtSerial)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cmbOptomiestName)
        Me.Panel1.Controls.Add(Me.dtpOptomDate)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.txtPatientName)
        Me.Panel1.Controls.Add(Me.txtMrdNo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1146, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtInTime
        '
        Me.txtInTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInTime.Location = New System.Drawing.Point(1072, 9)
        Me.txtInTime.Name = "txtInTime"
        Me.txtInTime.Size = New System.Drawing.Size(66, 20)
        Me.txtInTime.TabIndex = 3
        '
        'txtSerial
        '
        Me.txtSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial.Location = New System.Drawing.Point(983, 9)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(26, 20)
        Me.txtSerial.TabIndex = 2
        Me.txtSerial.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1013, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "In Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(938, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Serial"
        '
        'cmbOptomiestName
        '
        Me.cmbOptomiestName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOptomiestName.FormattingEnabled = True
        Me.cmbOptomiestName.Location = New System.Drawing.Point(393, 9)
        Me.cmbOptomiestName.Name = "cmbOptomiestName"
        Me.cmbOptomiestName.Size = New System.Drawing.Size(120, 21)
        Me.cmbOptomiestName.TabIndex = 0
        '
        'dtpOptomDate
        '
        Me.dtpOptomDate.Location = New System.Drawing.Point(46, 9)
        Me.dtpOptomDate.Name = "dtpOptomDate"
        Me.dtpOptomDate.Size = New System.Drawing.Size(210, 20)
        Me.dtpOptomDate.TabIndex = 0
        Me.dtpOptomDate.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 13)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "Date"
        '
        'txtPatientName
        '
        Me.txtPatientName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPatientName.Location = New System.Drawing.Point(611, 9)
        Me.txtPatientName.Name = "txtPatientName"
        Me.txtPatientName.Size = New System.Drawing.Size(150, 20)
        Me.txtPatientName.TabIndex = 1
        '
        'txtMrdNo
        '
        Me.txtMrdNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrdNo.Enabled = False
        Me.txtMrdNo.Location = New System.Drawing.Point(829, 9)
        Me.txtMrdNo.Name = "txtMrdNo"
        Me.txtMrdNo.Size = New System.Drawing.Size(107, 20)
        Me.txtMrdNo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(262, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Optometrist Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(764, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "MRD No."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(515, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Patient Name"
        '
        'panel2
        '
        Me.panel2.BackgroundImage = My.Resources.Resources.title_form
        Me.panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panel2.Controls.Add(Me.txtRecordID)
        Me.panel2.Controls.Add(Me.lbl_Mode)
        Me.panel2.Controls.Add(Me.label7)
        Me.panel2.Controls.Add(Me.label6)
        Me.panel2.Controls.Add(Me.label3)
        Me.panel2.Controls.Add(Me.Label4)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel2.Location = New System.Drawing.Point(3, 34)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(1146, 44)
        Me.panel2.TabIndex = 32
        '
        'txtRecordID
        '
        Me.txtRecordID.Location = New System.Drawing.Point(559, 22)
        Me.txtRecordID.Name = "txtRecordID"
        Me.txtRecordID.Size = New System.Drawing.Size(100, 20)
        Me.txtRecordID.TabIndex = 8
        Me.txtRecordID.Visible = False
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
        Me.label3.Size = New System.Drawing.Size(66, 18)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Step I "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(65, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Basic Optom Details"
        '
        'toolStrip1
        '
        Me.toolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Add, Me.side1, Me.btn_Edit, Me.side2, Me.btn_Delete, Me.side3, Me.btn_Refresh, Me.side4, Me.btn_Cancel, Me.toolStripSeparator7, Me.btn_close})
        Me.toolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(1146, 31)
        Me.toolStrip1.TabIndex = 1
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
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.txtRemarks)
        Me.TabPage2.Controls.Add(Me.btnSave)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.Panel14)
        Me.TabPage2.Controls.Add(Me.Panel13)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1154, 582)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Step - II"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(12, 351)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 13)
        Me.Label92.TabIndex = 24
        Me.Label92.Text = "Remarks"
        '
        'txtRemarks
        '
        Me.txtRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemarks.Location = New System.Drawing.Point(105, 340)
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(526, 47)
        Me.txtRemarks.TabIndex = 57
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(1000, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(148, 146)
        Me.btnSave.TabIndex = 58
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.Label99)
        Me.Panel17.Controls.Add(Me.Label100)
        Me.Panel17.Controls.Add(Me.Label101)
        Me.Panel17.Controls.Add(Me.txtPLePd)
        Me.Panel17.Controls.Add(Me.txtPLeNv)
        Me.Panel17.Controls.Add(Me.txtPLeAdd)
        Me.Panel17.Controls.Add(Me.txtPLePrism)
        Me.Panel17.Controls.Add(Me.txtPLeVn)
        Me.Panel17.Controls.Add(Me.txtPRePd)
        Me.Panel17.Controls.Add(Me.txtPReNv)
        Me.Panel17.Controls.Add(Me.txtPReAdd)
        Me.Panel17.Controls.Add(Me.txtPRePrism)
        Me.Panel17.Controls.Add(Me.txtPReVn)
        Me.Panel17.Controls.Add(Me.txtPLeAxis)
        Me.Panel17.Controls.Add(Me.txtPReAxis)
        Me.Panel17.Controls.Add(Me.txtPLeDcyl)
        Me.Panel17.Controls.Add(Me.txtPReDcyl)
        Me.Panel17.Controls.Add(Me.txtPLeDsph)
        Me.Panel17.Controls.Add(Me.txtPReDsph)
        Me.Panel17.Location = New System.Drawing.Point(8, 242)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(623, 92)
        Me.Panel17.TabIndex = 2
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label77)
        Me.Panel18.Controls.Add(Me.Label78)
        Me.Panel18.Controls.Add(Me.Label79)
        Me.Panel18.Controls.Add(Me.Label93)
        Me.Panel18.Controls.Add(Me.Label94)
        Me.Panel18.Controls.Add(Me.Label95)
        Me.Panel18.Controls.Add(Me.Label96)
        Me.Panel18.Controls.Add(Me.Label97)
        Me.Panel18.Controls.Add(Me.Label98)
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(615, 29)
        Me.Panel18.TabIndex = 10
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(550, 7)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(24, 13)
        Me.Label77.TabIndex = 7
        Me.Label77.Text = "PD"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(477, 7)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 13)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "NV"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(402, 7)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(34, 13)
        Me.Label79.TabIndex = 7
        Me.Label79.Text = "ADD"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(332, 7)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(47, 13)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "PRISM"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(269, 7)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(24, 13)
        Me.Label94.TabIndex = 7
        Me.Label94.Text = "VN"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(199, 7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(38, 13)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "AXIS"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(129, 7)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(39, 13)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "DCYL"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(61, 7)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(41, 13)
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "DSPH"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 7)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(31, 13)
        Me.Label98.TabIndex = 7
        Me.Label98.Text = "Eye"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(3, 63)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(32, 13)
        Me.Label99.TabIndex = 7
        Me.Label99.Text = "Left"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(3, 39)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(40, 13)
        Me.Label100.TabIndex = 7
        Me.Label100.Text = "Right"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(-147, 45)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(31, 13)
        Me.Label101.TabIndex = 7
        Me.Label101.Text = "Eye"
        '
        'txtPLePd
        '
        Me.txtPLePd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLePd.Location = New System.Drawing.Point(536, 62)
        Me.txtPLePd.Name = "txtPLePd"
        Me.txtPLePd.Size = New System.Drawing.Size(82, 20)
        Me.txtPLePd.TabIndex = 35
        '
        'txtPLeNv
        '
        Me.txtPLeNv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeNv.Location = New System.Drawing.Point(468, 62)
        Me.txtPLeNv.Name = "txtPLeNv"
        Me.txtPLeNv.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeNv.TabIndex = 34
        '
        'txtPLeAdd
        '
        Me.txtPLeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeAdd.Location = New System.Drawing.Point(399, 61)
        Me.txtPLeAdd.Name = "txtPLeAdd"
        Me.txtPLeAdd.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeAdd.TabIndex = 33
        '
        'txtPLePrism
        '
        Me.txtPLePrism.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLePrism.Location = New System.Drawing.Point(330, 61)
        Me.txtPLePrism.Name = "txtPLePrism"
        Me.txtPLePrism.Size = New System.Drawing.Size(63, 20)
        Me.txtPLePrism.TabIndex = 32
        '
        'txtPLeVn
        '
        Me.txtPLeVn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeVn.Location = New System.Drawing.Point(261, 61)
        Me.txtPLeVn.Name = "txtPLeVn"
        Me.txtPLeVn.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeVn.TabIndex = 31
        '
        'txtPRePd
        '
        Me.txtPRePd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPRePd.Location = New System.Drawing.Point(536, 38)
        Me.txtPRePd.Name = "txtPRePd"
        Me.txtPRePd.Size = New System.Drawing.Size(82, 20)
        Me.txtPRePd.TabIndex = 27
        '
        'txtPReNv
        '
        Me.txtPReNv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReNv.Location = New System.Drawing.Point(468, 38)
        Me.txtPReNv.Name = "txtPReNv"
        Me.txtPReNv.Size = New System.Drawing.Size(63, 20)
        Me.txtPReNv.TabIndex = 26
        '
        'txtPReAdd
        '
        Me.txtPReAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReAdd.Location = New System.Drawing.Point(399, 37)
        Me.txtPReAdd.Name = "txtPReAdd"
        Me.txtPReAdd.Size = New System.Drawing.Size(63, 20)
        Me.txtPReAdd.TabIndex = 25
        '
        'txtPRePrism
        '
        Me.txtPRePrism.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPRePrism.Location = New System.Drawing.Point(330, 37)
        Me.txtPRePrism.Name = "txtPRePrism"
        Me.txtPRePrism.Size = New System.Drawing.Size(63, 20)
        Me.txtPRePrism.TabIndex = 24
        '
        'txtPReVn
        '
        Me.txtPReVn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReVn.Location = New System.Drawing.Point(261, 37)
        Me.txtPReVn.Name = "txtPReVn"
        Me.txtPReVn.Size = New System.Drawing.Size(63, 20)
        Me.txtPReVn.TabIndex = 23
        '
        'txtPLeAxis
        '
        Me.txtPLeAxis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeAxis.Location = New System.Drawing.Point(192, 61)
        Me.txtPLeAxis.Name = "txtPLeAxis"
        Me.txtPLeAxis.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeAxis.TabIndex = 30
        '
        'txtPReAxis
        '
        Me.txtPReAxis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReAxis.Location = New System.Drawing.Point(192, 37)
        Me.txtPReAxis.Name = "txtPReAxis"
        Me.txtPReAxis.Size = New System.Drawing.Size(63, 20)
        Me.txtPReAxis.TabIndex = 22
        '
        'txtPLeDcyl
        '
        Me.txtPLeDcyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeDcyl.Location = New System.Drawing.Point(123, 61)
        Me.txtPLeDcyl.Name = "txtPLeDcyl"
        Me.txtPLeDcyl.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeDcyl.TabIndex = 29
        '
        'txtPReDcyl
        '
        Me.txtPReDcyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReDcyl.Location = New System.Drawing.Point(123, 37)
        Me.txtPReDcyl.Name = "txtPReDcyl"
        Me.txtPReDcyl.Size = New System.Drawing.Size(63, 20)
        Me.txtPReDcyl.TabIndex = 21
        '
        'txtPLeDsph
        '
        Me.txtPLeDsph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPLeDsph.Location = New System.Drawing.Point(54, 61)
        Me.txtPLeDsph.Name = "txtPLeDsph"
        Me.txtPLeDsph.Size = New System.Drawing.Size(63, 20)
        Me.txtPLeDsph.TabIndex = 28
        '
        'txtPReDsph
        '
        Me.txtPReDsph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPReDsph.Location = New System.Drawing.Point(54, 37)
        Me.txtPReDsph.Name = "txtPReDsph"
        Me.txtPReDsph.Size = New System.Drawing.Size(63, 20)
        Me.txtPReDsph.TabIndex = 20
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Coral
        Me.Label27.Location = New System.Drawing.Point(260, 223)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(121, 13)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Prescribed Power"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Coral
        Me.Label76.Location = New System.Drawing.Point(267, 105)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(93, 13)
        Me.Label76.TabIndex = 21
        Me.Label76.Text = "POG Duration"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Panel16)
        Me.Panel12.Controls.Add(Me.Label69)
        Me.Panel12.Controls.Add(Me.Label68)
        Me.Panel12.Controls.Add(Me.Label67)
        Me.Panel12.Controls.Add(Me.txtLePd)
        Me.Panel12.Controls.Add(Me.txtLeNv)
        Me.Panel12.Controls.Add(Me.txtLeAdd)
        Me.Panel12.Controls.Add(Me.txtLePrism)
        Me.Panel12.Controls.Add(Me.txtLeVn)
        Me.Panel12.Controls.Add(Me.txtRePd)
        Me.Panel12.Controls.Add(Me.txtReNv)
        Me.Panel12.Controls.Add(Me.txtReAdd)
        Me.Panel12.Controls.Add(Me.txtRePrism)
        Me.Panel12.Controls.Add(Me.txtReVn)
        Me.Panel12.Controls.Add(Me.txtLeAxis)
        Me.Panel12.Controls.Add(Me.txtReAxis)
        Me.Panel12.Controls.Add(Me.txtLeDcyl)
        Me.Panel12.Controls.Add(Me.txtReDcyl)
        Me.Panel12.Controls.Add(Me.txtLeDsph)
        Me.Panel12.Controls.Add(Me.txtReDsph)
        Me.Panel12.Location = New System.Drawing.Point(8, 124)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(623, 92)
        Me.Panel12.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label75)
        Me.Panel16.Controls.Add(Me.Label74)
        Me.Panel16.Controls.Add(Me.Label73)
        Me.Panel16.Controls.Add(Me.Label72)
        Me.Panel16.Controls.Add(Me.Label71)
        Me.Panel16.Controls.Add(Me.Label64)
        Me.Panel16.Controls.Add(Me.Label70)
        Me.Panel16.Controls.Add(Me.Label65)
        Me.Panel16.Controls.Add(Me.Label66)
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(615, 29)
        Me.Panel16.TabIndex = 10
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(550, 7)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 13)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "PD"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(477, 7)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 13)
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "NV"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(402, 7)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(34, 13)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "ADD"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(332, 7)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(47, 13)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "PRISM"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(269, 7)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 13)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "VN"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(199, 7)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(38, 13)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "AXIS"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(129, 7)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(39, 13)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "DCYL"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(61, 7)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 13)
        Me.Label65.TabIndex = 7
        Me.Label65.Text = "DSPH"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(12, 7)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 13)
        Me.Label66.TabIndex = 7
        Me.Label66.Text = "Eye"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(12, 63)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(32, 13)
        Me.Label69.TabIndex = 7
        Me.Label69.Text = "Left"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(12, 39)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 13)
        Me.Label68.TabIndex = 7
        Me.Label68.Text = "Right"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(-147, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 13)
        Me.Label67.TabIndex = 7
        Me.Label67.Text = "Eye"
        '
        'txtLePd
        '
        Me.txtLePd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLePd.Location = New System.Drawing.Point(536, 62)
        Me.txtLePd.Name = "txtLePd"
        Me.txtLePd.Size = New System.Drawing.Size(82, 20)
        Me.txtLePd.TabIndex = 19
        '
        'txtLeNv
        '
        Me.txtLeNv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeNv.Location = New System.Drawing.Point(468, 63)
        Me.txtLeNv.Name = "txtLeNv"
        Me.txtLeNv.Size = New System.Drawing.Size(63, 20)
        Me.txtLeNv.TabIndex = 18
        '
        'txtLeAdd
        '
        Me.txtLeAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeAdd.Location = New System.Drawing.Point(399, 62)
        Me.txtLeAdd.Name = "txtLeAdd"
        Me.txtLeAdd.Size = New System.Drawing.Size(63, 20)
        Me.txtLeAdd.TabIndex = 17
        '
        'txtLePrism
        '
        Me.txtLePrism.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLePrism.Location = New System.Drawing.Point(330, 61)
        Me.txtLePrism.Name = "txtLePrism"
        Me.txtLePrism.Size = New System.Drawing.Size(63, 20)
        Me.txtLePrism.TabIndex = 16
        '
        'txtLeVn
        '
        Me.txtLeVn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeVn.Location = New System.Drawing.Point(261, 61)
        Me.txtLeVn.Name = "txtLeVn"
        Me.txtLeVn.Size = New System.Drawing.Size(63, 20)
        Me.txtLeVn.TabIndex = 15
        '
        'txtRePd
        '
        Me.txtRePd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRePd.Location = New System.Drawing.Point(536, 38)
        Me.txtRePd.Name = "txtRePd"
        Me.txtRePd.Size = New System.Drawing.Size(82, 20)
        Me.txtRePd.TabIndex = 11
        '
        'txtReNv
        '
        Me.txtReNv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReNv.Location = New System.Drawing.Point(468, 39)
        Me.txtReNv.Name = "txtReNv"
        Me.txtReNv.Size = New System.Drawing.Size(63, 20)
        Me.txtReNv.TabIndex = 10
        '
        'txtReAdd
        '
        Me.txtReAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReAdd.Location = New System.Drawing.Point(399, 38)
        Me.txtReAdd.Name = "txtReAdd"
        Me.txtReAdd.Size = New System.Drawing.Size(63, 20)
        Me.txtReAdd.TabIndex = 9
        '
        'txtRePrism
        '
        Me.txtRePrism.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRePrism.Location = New System.Drawing.Point(330, 37)
        Me.txtRePrism.Name = "txtRePrism"
        Me.txtRePrism.Size = New System.Drawing.Size(63, 20)
        Me.txtRePrism.TabIndex = 8
        '
        'txtReVn
        '
        Me.txtReVn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReVn.Location = New System.Drawing.Point(261, 37)
        Me.txtReVn.Name = "txtReVn"
        Me.txtReVn.Size = New System.Drawing.Size(63, 20)
        Me.txtReVn.TabIndex = 7
        '
        'txtLeAxis
        '
        Me.txtLeAxis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeAxis.Location = New System.Drawing.Point(192, 61)
        Me.txtLeAxis.Name = "txtLeAxis"
        Me.txtLeAxis.Size = New System.Drawing.Size(63, 20)
        Me.txtLeAxis.TabIndex = 14
        '
        'txtReAxis
        '
        Me.txtReAxis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReAxis.Location = New System.Drawing.Point(192, 37)
        Me.txtReAxis.Name = "txtReAxis"
        Me.txtReAxis.Size = New System.Drawing.Size(63, 20)
        Me.txtReAxis.TabIndex = 6
        '
        'txtLeDcyl
        '
        Me.txtLeDcyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeDcyl.Location = New System.Drawing.Point(123, 61)
        Me.txtLeDcyl.Name = "txtLeDcyl"
        Me.txtLeDcyl.Size = New System.Drawing.Size(63, 20)
        Me.txtLeDcyl.TabIndex = 13
        '
        'txtReDcyl
        '
        Me.txtReDcyl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReDcyl.Location = New System.Drawing.Point(123, 37)
        Me.txtReDcyl.Name = "txtReDcyl"
        Me.txtReDcyl.Size = New System.Drawing.Size(63, 20)
        Me.txtReDcyl.TabIndex = 5
        '
        'txtLeDsph
        '
        Me.txtLeDsph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeDsph.Location = New System.Drawing.Point(54, 61)
        Me.txtLeDsph.Name = "txtLeDsph"
        Me.txtLeDsph.Size = New System.Drawing.Size(63, 20)
        Me.txtLeDsph.TabIndex = 12
        '
        'txtReDsph
        '
        Me.txtReDsph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReDsph.Location = New System.Drawing.Point(54, 37)
        Me.txtReDsph.Name = "txtReDsph"
        Me.txtReDsph.Size = New System.Drawing.Size(63, 20)
        Me.txtReDsph.TabIndex = 4
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.lv_t_optom_1)
        Me.Panel15.Location = New System.Drawing.Point(6, 393)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1140, 186)
        Me.Panel15.TabIndex = 18
        '
        'lv_t_optom_1
        '
        Me.lv_t_optom_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lv_t_optom_1.FullRowSelect = True
        Me.lv_t_optom_1.GridLines = True
        Me.lv_t_optom_1.Location = New System.Drawing.Point(4, 3)
        Me.lv_t_optom_1.Name = "lv_t_optom_1"
        Me.lv_t_optom_1.Size = New System.Drawing.Size(1131, 177)
        Me.lv_t_optom_1.TabIndex = 0
        Me.lv_t_optom_1.UseCompatibleStateImageBehavior = False
        Me.lv_t_optom_1.View = System.Windows.Forms.View.Details
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label87)
        Me.Panel14.Controls.Add(Me.Label88)
        Me.Panel14.Controls.Add(Me.txtBp)
        Me.Panel14.Controls.Add(Me.Label89)
        Me.Panel14.Controls.Add(Me.Label90)
        Me.Panel14.Controls.Add(Me.txtNpd)
        Me.Panel14.Controls.Add(Me.txtDilateL)
        Me.Panel14.Controls.Add(Me.txtDilateR)
        Me.Panel14.Controls.Add(Me.Label91)
        Me.Panel14.Location = New System.Drawing.Point(644, 299)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(498, 88)
        Me.Panel14.TabIndex = 6
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(246, 46)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(27, 13)
        Me.Label87.TabIndex = 9
        Me.Label87.Text = "B.P"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(11, 35)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(58, 13)
        Me.Label88.TabIndex = 9
        Me.Label88.Text = "Dilate <"
        '
        'txtBp
        '
        Me.txtBp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBp.Location = New System.Drawing.Point(288, 44)
        Me.txtBp.Name = "txtBp"
        Me.txtBp.Size = New System.Drawing.Size(192, 20)
        Me.txtBp.TabIndex = 56
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(68, 46)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(14, 13)
        Me.Label89.TabIndex = 9
        Me.Label89.Text = "L"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(68, 17)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(15, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "R"
        '
        'txtNpd
        '
        Me.txtNpd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNpd.Location = New System.Drawing.Point(288, 16)
        Me.txtNpd.Name = "txtNpd"
        Me.txtNpd.Size = New System.Drawing.Size(192, 20)
        Me.txtNpd.TabIndex = 55
        '
        'txtDilateL
        '
        Me.txtDilateL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDilateL.Location = New System.Drawing.Point(89, 44)
        Me.txtDilateL.Name = "txtDilateL"
        Me.txtDilateL.Size = New System.Drawing.Size(135, 20)
        Me.txtDilateL.TabIndex = 54
        '
        'txtDilateR
        '
        Me.txtDilateR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDilateR.Location = New System.Drawing.Point(89, 16)
        Me.txtDilateR.Name = "txtDilateR"
        Me.txtDilateR.Size = New System.Drawing.Size(135, 20)
        Me.txtDilateR.TabIndex = 53
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(247, 17)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(33, 13)
        Me.Label91.TabIndex = 7
        Me.Label91.Text = "NPD"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.MintCream
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label80)
        Me.Panel13.Controls.Add(Me.Label81)
        Me.Panel13.Controls.Add(Me.Label82)
        Me.Panel13.Controls.Add(Me.Label83)
        Me.Panel13.Controls.Add(Me.Label84)
        Me.Panel13.Controls.Add(Me.Label85)
        Me.Panel13.Controls.Add(Me.Label86)
        Me.Panel13.Controls.Add(Me.txtUs)
        Me.Panel13.Controls.Add(Me.txtSyrL)
        Me.Panel13.Controls.Add(Me.txtTnL)
        Me.Panel13.Controls.Add(Me.txtSyrR)
        Me.Panel13.Controls.Add(Me.txtTnR)
        Me.Panel13.Location = New System.Drawing.Point(892, 158)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(250, 135)
        Me.Panel13.TabIndex = 5
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(179, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 13)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "U / S"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(62, 94)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(14, 13)
        Me.Label81.TabIndex = 9
        Me.Label81.Text = "L"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(62, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 13)
        Me.Label82.TabIndex = 9
        Me.Label82.Text = "L"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(62, 69)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(15, 13)
        Me.Label83.TabIndex = 9
        Me.Label83.Text = "R"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(62, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(15, 13)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "R"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(20, 79)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(42, 13)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "Syr <"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(20, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(36, 13)
        Me.Label86.TabIndex = 9
        Me.Label86.Text = "Tn <"
        '
        'txtUs
        '
        Me.txtUs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUs.Location = New System.Drawing.Point(161, 33)
        Me.txtUs.Multiline = True
        Me.txtUs.Name = "txtUs"
        Me.txtUs.Size = New System.Drawing.Size(84, 81)
        Me.txtUs.TabIndex = 52
        '
        'txtSyrL
        '
        Me.txtSyrL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyrL.Location = New System.Drawing.Point(83, 94)
        Me.txtSyrL.Name = "txtSyrL"
        Me.txtSyrL.Size = New System.Drawing.Size(72, 20)
        Me.txtSyrL.TabIndex = 51
        '
        'txtTnL
        '
        Me.txtTnL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTnL.Location = New System.Drawing.Point(83, 35)
        Me.txtTnL.Name = "txtTnL"
        Me.txtTnL.Size = New System.Drawing.Size(72, 20)
        Me.txtTnL.TabIndex = 49
        '
        'txtSyrR
        '
        Me.txtSyrR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyrR.Location = New System.Drawing.Point(83, 67)
        Me.txtSyrR.Name = "txtSyrR"
        Me.txtSyrR.Size = New System.Drawing.Size(72, 20)
        Me.txtSyrR.TabIndex = 50
        '
        'txtTnR
        '
        Me.txtTnR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTnR.Location = New System.Drawing.Point(83, 8)
        Me.txtTnR.Name = "txtTnR"
        Me.txtTnR.Size = New System.Drawing.Size(72, 20)
        Me.txtTnR.TabIndex = 48
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Controls.Add(Me.txtLeNct)
        Me.Panel9.Controls.Add(Me.txtLeSt)
        Me.Panel9.Controls.Add(Me.txtLeAt)
        Me.Panel9.Controls.Add(Me.txtReSt)
        Me.Panel9.Controls.Add(Me.txtReAt)
        Me.Panel9.Controls.Add(Me.txtReNct)
        Me.Panel9.Controls.Add(Me.Label48)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Controls.Add(Me.Label50)
        Me.Panel9.Controls.Add(Me.Label51)
        Me.Panel9.Location = New System.Drawing.Point(644, 158)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(242, 135)
        Me.Panel9.TabIndex = 4
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(16, 102)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 13)
        Me.Label46.TabIndex = 7
        Me.Label46.Text = "ST"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(16, 76)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "AT"
        '
        'txtLeNct
        '
        Me.txtLeNct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeNct.Location = New System.Drawing.Point(149, 49)
        Me.txtLeNct.Name = "txtLeNct"
        Me.txtLeNct.Size = New System.Drawing.Size(75, 20)
        Me.txtLeNct.TabIndex = 43
        '
        'txtLeSt
        '
        Me.txtLeSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeSt.Location = New System.Drawing.Point(149, 102)
        Me.txtLeSt.Name = "txtLeSt"
        Me.txtLeSt.Size = New System.Drawing.Size(75, 20)
        Me.txtLeSt.TabIndex = 47
        '
        'txtLeAt
        '
        Me.txtLeAt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeAt.Location = New System.Drawing.Point(149, 76)
        Me.txtLeAt.Name = "txtLeAt"
        Me.txtLeAt.Size = New System.Drawing.Size(75, 20)
        Me.txtLeAt.TabIndex = 45
        '
        'txtReSt
        '
        Me.txtReSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReSt.Location = New System.Drawing.Point(65, 102)
        Me.txtReSt.Name = "txtReSt"
        Me.txtReSt.Size = New System.Drawing.Size(75, 20)
        Me.txtReSt.TabIndex = 46
        '
        'txtReAt
        '
        Me.txtReAt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReAt.Location = New System.Drawing.Point(65, 76)
        Me.txtReAt.Name = "txtReAt"
        Me.txtReAt.Size = New System.Drawing.Size(75, 20)
        Me.txtReAt.TabIndex = 44
        '
        'txtReNct
        '
        Me.txtReNct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReNct.Location = New System.Drawing.Point(65, 49)
        Me.txtReNct.Name = "txtReNct"
        Me.txtReNct.Size = New System.Drawing.Size(75, 20)
        Me.txtReNct.TabIndex = 42
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(152, 27)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 13)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "Left Eye"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(66, 27)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 7
        Me.Label49.Text = "Right Eye"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(120, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 13)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "IOP"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(16, 51)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 13)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "NCT"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.txtLeUnaided)
        Me.Panel7.Controls.Add(Me.txtLePinhole)
        Me.Panel7.Controls.Add(Me.txtLeGlass)
        Me.Panel7.Controls.Add(Me.txtRePinhole)
        Me.Panel7.Controls.Add(Me.txtReGlass)
        Me.Panel7.Controls.Add(Me.txtReUnaided)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Location = New System.Drawing.Point(644, 43)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(350, 109)
        Me.Panel7.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(88, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "With Pinhole"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(16, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(75, 13)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "With Glass"
        '
        'txtLeUnaided
        '
        Me.txtLeUnaided.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeUnaided.Location = New System.Drawing.Point(256, 14)
        Me.txtLeUnaided.Name = "txtLeUnaided"
        Me.txtLeUnaided.Size = New System.Drawing.Size(75, 20)
        Me.txtLeUnaided.TabIndex = 37
        '
        'txtLePinhole
        '
        Me.txtLePinhole.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLePinhole.Location = New System.Drawing.Point(256, 67)
        Me.txtLePinhole.Name = "txtLePinhole"
        Me.txtLePinhole.Size = New System.Drawing.Size(75, 20)
        Me.txtLePinhole.TabIndex = 41
        '
        'txtLeGlass
        '
        Me.txtLeGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeGlass.Location = New System.Drawing.Point(256, 41)
        Me.txtLeGlass.Name = "txtLeGlass"
        Me.txtLeGlass.Size = New System.Drawing.Size(75, 20)
        Me.txtLeGlass.TabIndex = 39
        '
        'txtRePinhole
        '
        Me.txtRePinhole.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRePinhole.Location = New System.Drawing.Point(158, 67)
        Me.txtRePinhole.Name = "txtRePinhole"
        Me.txtRePinhole.Size = New System.Drawing.Size(75, 20)
        Me.txtRePinhole.TabIndex = 40
        '
        'txtReGlass
        '
        Me.txtReGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReGlass.Location = New System.Drawing.Point(158, 41)
        Me.txtReGlass.Name = "txtReGlass"
        Me.txtReGlass.Size = New System.Drawing.Size(75, 20)
        Me.txtReGlass.TabIndex = 38
        '
        'txtReUnaided
        '
        Me.txtReUnaided.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReUnaided.Location = New System.Drawing.Point(158, 14)
        Me.txtReUnaided.Name = "txtReUnaided"
        Me.txtReUnaided.Size = New System.Drawing.Size(75, 20)
        Me.txtReUnaided.TabIndex = 36
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Unaided"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label37)
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Location = New System.Drawing.Point(644, 8)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(350, 29)
        Me.Panel8.TabIndex = 10
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(285, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "LE"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(183, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(23, 13)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "RE"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(16, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(91, 13)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Visual Acuity"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtRegurationL)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.txtFieldTestingOs)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.txtFieldTestingOd)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.txtRegurationR)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Location = New System.Drawing.Point(8, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(623, 91)
        Me.Panel6.TabIndex = 0
        '
        'txtRegurationL
        '
        Me.txtRegurationL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRegurationL.Location = New System.Drawing.Point(446, 20)
        Me.txtRegurationL.Name = "txtRegurationL"
        Me.txtRegurationL.Size = New System.Drawing.Size(159, 20)
        Me.txtRegurationL.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(449, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Left"
        '
        'txtFieldTestingOs
        '
        Me.txtFieldTestingOs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFieldTestingOs.Location = New System.Drawing.Point(446, 62)
        Me.txtFieldTestingOs.Name = "txtFieldTestingOs"
        Me.txtFieldTestingOs.Size = New System.Drawing.Size(159, 20)
        Me.txtFieldTestingOs.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 64)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 13)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "Field testing by confrontation"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(449, 46)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 13)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "OS"
        '
        'txtFieldTestingOd
        '
        Me.txtFieldTestingOd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFieldTestingOd.Location = New System.Drawing.Point(288, 62)
        Me.txtFieldTestingOd.Name = "txtFieldTestingOd"
        Me.txtFieldTestingOd.Size = New System.Drawing.Size(152, 20)
        Me.txtFieldTestingOd.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(291, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 13)
        Me.Label44.TabIndex = 7
        Me.Label44.Text = "OD"
        '
        'txtRegurationR
        '
        Me.txtRegurationR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRegurationR.Location = New System.Drawing.Point(288, 20)
        Me.txtRegurationR.Name = "txtRegurationR"
        Me.txtRegurationR.Size = New System.Drawing.Size(152, 20)
        Me.txtRegurationR.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(291, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 13)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Right"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(271, 13)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Reguration on digital pressure from sae;"
        '
        'err1
        '
        Me.err1.ContainerControl = Me
        '
        'frmOptomiest_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1162, 608)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOptomiest_03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Optometrist"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
