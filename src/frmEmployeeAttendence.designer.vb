<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeAttendence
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployeeAttendence))
        Me.EmpName = New System.Windows.Forms.ColumnHeader()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.dpAe = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.cmbEmployeeGroup = New System.Windows.Forms.ComboBox()
        Me.comStatus = New System.Windows.Forms.ComboBox()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.label8 = New System.Windows.Forms.Label()
        Me.comEname = New System.Windows.Forms.ComboBox()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.Status = New System.Windows.Forms.ColumnHeader()
        Me.EmpID = New System.Windows.Forms.ColumnHeader()
        Me.dtpDate = New System.Windows.Forms.ColumnHeader()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.lstv_AttEmp = New System.Windows.Forms.ListView()
        Me.Group = New System.Windows.Forms.ColumnHeader()
        Me.dtTime = New System.Windows.Forms.ColumnHeader()
        Me.Remarks = New System.Windows.Forms.ColumnHeader()
        Me.panel3 = New System.Windows.Forms.Panel()
        Me.side4 = New System.Windows.Forms.ToolStripSeparator()
        Me.side2 = New System.Windows.Forms.ToolStripSeparator()
        Me.side3 = New System.Windows.Forms.ToolStripSeparator()
        Me.side1 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_Add = New System.Windows.Forms.ToolStripButton()
        Me.btn_Edit = New System.Windows.Forms.ToolStripButton()
        Me.btn_Delete = New System.Windows.Forms.ToolStripButton()
        Me.btn_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.btn_Cancel = New System.Windows.Forms.ToolStripButton()
        Me.btn_close = New System.Windows.Forms.ToolStripButton()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.lbl_Mode = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.RecordNo = New System.Windows.Forms.ColumnHeader()
        Me.Serial = New System.Windows.Forms.ColumnHeader()
        Me.txtRecordNo = New System.Windows.Forms.TextBox()
        Me.groupBox1.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.toolStrip1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'EmpName
        '
        Me.EmpName.Text = "Employee Name"
        Me.EmpName.Width = 130
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = System.Drawing.Color.Transparent
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.dpAe)
        Me.groupBox1.Controls.Add(Me.Label12)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.cmbEmployeeGroup)
        Me.groupBox1.Controls.Add(Me.comStatus)
        Me.groupBox1.Controls.Add(Me.txtRemarks)
        Me.groupBox1.Controls.Add(Me.label8)
        Me.groupBox1.Controls.Add(Me.comEname)
        Me.groupBox1.Controls.Add(Me.txtTime)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Location = New System.Drawing.Point(9, 94)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(608, 117)
        Me.groupBox1.TabIndex = 26
        Me.groupBox1.TabStop = False
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.Location = New System.Drawing.Point(535, 19)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(35, 13)
        Me.label9.TabIndex = 13
        Me.label9.Text = "Time"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.Location = New System.Drawing.Point(430, 19)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(34, 13)
        Me.label7.TabIndex = 12
        Me.label7.Text = "Date"
        '
        'dpAe
        '
        Me.dpAe.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpAe.Location = New System.Drawing.Point(415, 34)
        Me.dpAe.Name = "dpAe"
        Me.dpAe.Size = New System.Drawing.Size(97, 20)
        Me.dpAe.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Group"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label6.Location = New System.Drawing.Point(341, 20)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(43, 13)
        Me.label6.TabIndex = 10
        Me.label6.Text = "Status"
        '
        'cmbEmployeeGroup
        '
        Me.cmbEmployeeGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmployeeGroup.FormattingEnabled = True
        Me.cmbEmployeeGroup.Location = New System.Drawing.Point(4, 35)
        Me.cmbEmployeeGroup.Name = "cmbEmployeeGroup"
        Me.cmbEmployeeGroup.Size = New System.Drawing.Size(80, 21)
        Me.cmbEmployeeGroup.TabIndex = 9
        '
        'comStatus
        '
        Me.comStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comStatus.FormattingEnabled = True
        Me.comStatus.Items.AddRange(New Object() {"", "A", "L", "P"})
        Me.comStatus.Location = New System.Drawing.Point(329, 35)
        Me.comStatus.Name = "comStatus"
        Me.comStatus.Size = New System.Drawing.Size(80, 21)
        Me.comStatus.TabIndex = 9
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(4, 80)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(594, 20)
        Me.txtRemarks.TabIndex = 8
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.Location = New System.Drawing.Point(4, 65)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(58, 13)
        Me.label8.TabIndex = 7
        Me.label8.Text = "Remarks"
        '
        'comEname
        '
        Me.comEname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comEname.FormattingEnabled = True
        Me.comEname.Location = New System.Drawing.Point(87, 35)
        Me.comEname.Name = "comEname"
        Me.comEname.Size = New System.Drawing.Size(235, 21)
        Me.comEname.TabIndex = 4
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(518, 34)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(80, 20)
        Me.txtTime.TabIndex = 1
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(123, 20)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(139, 13)
        Me.label5.TabIndex = 0
        Me.label5.Text = "Select Employee Name"
        '
        'Status
        '
        Me.Status.Text = "Status"
        Me.Status.Width = 52
        '
        'EmpID
        '
        Me.EmpID.Text = "Emp ID"
        '
        'dtpDate
        '
        Me.dtpDate.Text = "Date"
        Me.dtpDate.Width = 65
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 31)
        '
        'lstv_AttEmp
        '
        Me.lstv_AttEmp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.RecordNo, Me.Serial, Me.Group, Me.EmpID, Me.EmpName, Me.Status, Me.dtpDate, Me.dtTime, Me.Remarks})
        Me.lstv_AttEmp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstv_AttEmp.FullRowSelect = True
        Me.lstv_AttEmp.GridLines = True
        Me.lstv_AttEmp.Location = New System.Drawing.Point(19, 15)
        Me.lstv_AttEmp.Name = "lstv_AttEmp"
        Me.lstv_AttEmp.Size = New System.Drawing.Size(571, 185)
        Me.lstv_AttEmp.TabIndex = 1
        Me.lstv_AttEmp.UseCompatibleStateImageBehavior = False
        Me.lstv_AttEmp.View = System.Windows.Forms.View.Details
        '
        'Group
        '
        Me.Group.Text = "Group"
        '
        'dtTime
        '
        Me.dtTime.Text = "Time"
        Me.dtTime.Width = 80
        '
        'Remarks
        '
        Me.Remarks.Text = "Remarks"
        Me.Remarks.Width = 160
        '
        'panel3
        '
        Me.panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panel3.Controls.Add(Me.txtRecordNo)
        Me.panel3.Controls.Add(Me.lstv_AttEmp)
        Me.panel3.Location = New System.Drawing.Point(4, 267)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(622, 224)
        Me.panel3.TabIndex = 30
        '
        'side4
        '
        Me.side4.Name = "side4"
        Me.side4.Size = New System.Drawing.Size(6, 31)
        '
        'side2
        '
        Me.side2.Name = "side2"
        Me.side2.Size = New System.Drawing.Size(6, 31)
        '
        'side3
        '
        Me.side3.Name = "side3"
        Me.side3.Size = New System.Drawing.Size(6, 31)
        '
        'side1
        '
        Me.side1.Name = "side1"
        Me.side1.Size = New System.Drawing.Size(6, 31)
        '
        'toolStrip1
        '
        Me.toolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Add, Me.side1, Me.btn_Edit, Me.side2, Me.btn_Delete, Me.side3, Me.btn_Refresh, Me.side4, Me.btn_Cancel, Me.toolStripSeparator7, Me.btn_close})
        Me.toolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(626, 31)
        Me.toolStrip1.TabIndex = 29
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
        'btn_Edit
        '
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
        Me.btn_Edit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(55, 28)
        Me.btn_Edit.Text = "&Edit"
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
        'btn_Refresh
        '
        Me.btn_Refresh.Image = CType(resources.GetObject("btn_Refresh.Image"), System.Drawing.Image)
        Me.btn_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Refresh.Name = "btn_Refresh"
        Me.btn_Refresh.Size = New System.Drawing.Size(74, 28)
        Me.btn_Refresh.Text = "&Refresh"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Image = CType(resources.GetObject("btn_Cancel.Image"), System.Drawing.Image)
        Me.btn_Cancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(71, 28)
        Me.btn_Cancel.Text = "&Cancel"
        '
        'btn_close
        '
        Me.btn_close.Image = CType(resources.GetObject("btn_close.Image"), System.Drawing.Image)
        Me.btn_close.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(64, 28)
        Me.btn_close.Text = "&Close"
        '
        'panel1
        '
        Me.panel1.BackgroundImage = My.Resources.Resources.title_form
        Me.panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panel1.Controls.Add(Me.label4)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Location = New System.Drawing.Point(0, 217)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(627, 44)
        Me.panel1.TabIndex = 27
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label4.Location = New System.Drawing.Point(148, 27)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(180, 13)
        Me.label4.TabIndex = 5
        Me.label4.Text = "View Attendence for Employee"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label1.Location = New System.Drawing.Point(17, 10)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(53, 23)
        Me.label1.TabIndex = 4
        Me.label1.Text = "View"
        '
        'panel2
        '
        Me.panel2.BackgroundImage = My.Resources.Resources.title_form
        Me.panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panel2.Controls.Add(Me.lbl_Mode)
        Me.panel2.Controls.Add(Me.label10)
        Me.panel2.Controls.Add(Me.label11)
        Me.panel2.Controls.Add(Me.label2)
        Me.panel2.Controls.Add(Me.label3)
        Me.panel2.Location = New System.Drawing.Point(0, 44)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(627, 44)
        Me.panel2.TabIndex = 28
        '
        'lbl_Mode
        '
        Me.lbl_Mode.AutoSize = True
        Me.lbl_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.lbl_Mode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mode.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_Mode.Location = New System.Drawing.Point(415, 27)
        Me.lbl_Mode.Name = "lbl_Mode"
        Me.lbl_Mode.Size = New System.Drawing.Size(32, 13)
        Me.lbl_Mode.TabIndex = 10
        Me.lbl_Mode.Text = "Add"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label10.Location = New System.Drawing.Point(360, 27)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(49, 13)
        Me.label10.TabIndex = 9
        Me.label10.Text = "Mode :"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label11.Location = New System.Drawing.Point(341, 25)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(16, 16)
        Me.label11.TabIndex = 8
        Me.label11.Text = "|"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label2.Location = New System.Drawing.Point(2, 14)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(113, 23)
        Me.label2.TabIndex = 4
        Me.label2.Text = "Attendence"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.label3.Location = New System.Drawing.Point(151, 28)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(183, 13)
        Me.label3.TabIndex = 3
        Me.label3.Text = "Enter Attendence for Employee"
        '
        'RecordNo
        '
        Me.RecordNo.Text = "Record No"
        Me.RecordNo.Width = 2
        '
        'Serial
        '
        Me.Serial.Text = "Serial"
        Me.Serial.Width = 30
        '
        'txtRecordNo
        '
        Me.txtRecordNo.Location = New System.Drawing.Point(490, 201)
        Me.txtRecordNo.Name = "txtRecordNo"
        Me.txtRecordNo.Size = New System.Drawing.Size(100, 20)
        Me.txtRecordNo.TabIndex = 2
        Me.txtRecordNo.Visible = False
        '
        'frmEmployeeAttendence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 492)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.panel3)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.toolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEmployeeAttendence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employee Attendance"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.panel3.ResumeLayout(False)
        Me.panel3.PerformLayout()
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents EmpName As System.Windows.Forms.ColumnHeader
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents dpAe As System.Windows.Forms.DateTimePicker
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents comStatus As System.Windows.Forms.ComboBox
    Private WithEvents txtRemarks As System.Windows.Forms.TextBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents comEname As System.Windows.Forms.ComboBox
    Private WithEvents txtTime As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents Status As System.Windows.Forms.ColumnHeader
    Private WithEvents EmpID As System.Windows.Forms.ColumnHeader
    Private WithEvents dtpDate As System.Windows.Forms.ColumnHeader
    Private WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents lstv_AttEmp As System.Windows.Forms.ListView
    Private WithEvents dtTime As System.Windows.Forms.ColumnHeader
    Private WithEvents Remarks As System.Windows.Forms.ColumnHeader
    Private WithEvents btn_close As System.Windows.Forms.ToolStripButton
    Private WithEvents panel3 As System.Windows.Forms.Panel
    Private WithEvents lbl_Mode As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents panel2 As System.Windows.Forms.Panel
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents btn_Cancel As System.Windows.Forms.ToolStripButton
    Private WithEvents side4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents btn_Refresh As System.Windows.Forms.ToolStripButton
    Private WithEvents side2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents btn_Delete As System.Windows.Forms.ToolStripButton
    Private WithEvents btn_Edit As System.Windows.Forms.ToolStripButton
    Private WithEvents side3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents side1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents toolStrip1 As System.Windows.Forms.ToolStrip
    Private WithEvents btn_Add As System.Windows.Forms.ToolStripButton
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents cmbEmployeeGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Group As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents Serial As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtRecordNo As System.Windows.Forms.TextBox

End Class
