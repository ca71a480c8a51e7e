<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard_01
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblDashboardHeader = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnReportPageIV = New System.Windows.Forms.Button
        Me.btnSalesPerson = New System.Windows.Forms.Button
        Me.btnDoctorWise = New System.Windows.Forms.Button
        Me.btnHome = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.UcPanel6 = New Eye_Hospital.ucPanel
        Me.UcPanel4 = New Eye_Hospital.ucPanel
        Me.UcPanel5 = New Eye_Hospital.ucPanel
        Me.UcPanel3 = New Eye_Hospital.ucPanel
        Me.UcPanel2 = New Eye_Hospital.ucPanel
        Me.UcPanel1 = New Eye_Hospital.ucPanel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnSendEmailReport = New System.Windows.Forms.Button
        Me.cmbEmailGroup = New System.Windows.Forms.ComboBox
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker
        Me.dtpForDate = New System.Windows.Forms.DateTimePicker
        Me.cmbReportFor = New System.Windows.Forms.ComboBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lblHospitalName = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.lblDashboardHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1098, 38)
        Me.Panel1.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Red
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(1051, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(45, 36)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblDashboardHeader
        '
        Me.lblDashboardHeader.AutoSize = True
        Me.lblDashboardHeader.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDashboardHeader.ForeColor = System.Drawing.Color.White
        Me.lblDashboardHeader.Location = New System.Drawing.Point(5, 8)
        Me.lblDashboardHeader.Name = "lblDashboardHeader"
        Me.lblDashboardHeader.Size = New System.Drawing.Size(281, 18)
        Me.lblDashboardHeader.TabIndex = 0
        Me.lblDashboardHeader.Text = "Dashboard - Todays Transactions"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(255, 539)
        Me.Panel2.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnReportPageIV)
        Me.Panel4.Controls.Add(Me.btnSalesPerson)
        Me.Panel4.Controls.Add(Me.btnDoctorWise)
        Me.Panel4.Controls.Add(Me.btnHome)
        Me.Panel4.Location = New System.Drawing.Point(0, 100)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(255, 226)
        Me.Panel4.TabIndex = 0
        '
        'btnReportPageIV
        '
        Me.btnReportPageIV.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnReportPageIV.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnReportPageIV.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnReportPageIV.FlatAppearance.BorderSize = 0
        Me.btnReportPageIV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.btnReportPageIV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.btnReportPageIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReportPageIV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportPageIV.ForeColor = System.Drawing.Color.White
        Me.btnReportPageIV.Location = New System.Drawing.Point(0, 147)
        Me.btnReportPageIV.Name = "btnReportPageIV"
        Me.btnReportPageIV.Size = New System.Drawing.Size(255, 49)
        Me.btnReportPageIV.TabIndex = 4
        Me.btnReportPageIV.Text = "Report Page - IV"
        Me.btnReportPageIV.UseVisualStyleBackColor = False
        '
        'btnSalesPerson
        '
        Me.btnSalesPerson.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnSalesPerson.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSalesPerson.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalesPerson.FlatAppearance.BorderSize = 0
        Me.btnSalesPerson.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.btnSalesPerson.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.btnSalesPerson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalesPerson.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesPerson.ForeColor = System.Drawing.Color.White
        Me.btnSalesPerson.Location = New System.Drawing.Point(0, 98)
        Me.btnSalesPerson.Name = "btnSalesPerson"
        Me.btnSalesPerson.Size = New System.Drawing.Size(255, 49)
        Me.btnSalesPerson.TabIndex = 3
        Me.btnSalesPerson.Text = "Report Page - III"
        Me.btnSalesPerson.UseVisualStyleBackColor = False
        '
        'btnDoctorWise
        '
        Me.btnDoctorWise.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.btnDoctorWise.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDoctorWise.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDoctorWise.FlatAppearance.BorderSize = 0
        Me.btnDoctorWise.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.btnDoctorWise.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.btnDoctorWise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDoctorWise.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoctorWise.ForeColor = System.Drawing.Color.White
        Me.btnDoctorWise.Location = New System.Drawing.Point(0, 49)
        Me.btnDoctorWise.Name = "btnDoctorWise"
        Me.btnDoctorWise.Size = New System.Drawing.Size(255, 49)
        Me.btnDoctorWise.TabIndex = 2
        Me.btnDoctorWise.Text = "Report Page -II"
        Me.btnDoctorWise.UseVisualStyleBackColor = False
        '
        'btnHome
        '
        Me.btnHome.BackColor = System.Drawing.Color.DarkMagenta
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnHome.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHome.FlatAppearance.BorderSize = 0
        Me.btnHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.btnHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHome.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHome.ForeColor = System.Drawing.Color.White
        Me.btnHome.Location = New System.Drawing.Point(0, 0)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(255, 49)
        Me.btnHome.TabIndex = 1
        Me.btnHome.Text = "Report Page - I"
        Me.btnHome.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightYellow
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(230, 515)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 21)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(255, 38)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(843, 539)
        Me.Panel3.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.UcPanel6)
        Me.Panel6.Controls.Add(Me.UcPanel4)
        Me.Panel6.Controls.Add(Me.UcPanel5)
        Me.Panel6.Controls.Add(Me.UcPanel3)
        Me.Panel6.Controls.Add(Me.UcPanel2)
        Me.Panel6.Controls.Add(Me.UcPanel1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 37)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(841, 500)
        Me.Panel6.TabIndex = 1
        '
        'UcPanel6
        '
        Me.UcPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel6.Heading = ""
        Me.UcPanel6.Location = New System.Drawing.Point(445, 350)
        Me.UcPanel6.Name = "UcPanel6"
        Me.UcPanel6.Size = New System.Drawing.Size(391, 140)
        Me.UcPanel6.TabIndex = 3
        '
        'UcPanel4
        '
        Me.UcPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel4.Heading = ""
        Me.UcPanel4.Location = New System.Drawing.Point(445, 194)
        Me.UcPanel4.Name = "UcPanel4"
        Me.UcPanel4.Size = New System.Drawing.Size(391, 150)
        Me.UcPanel4.TabIndex = 3
        '
        'UcPanel5
        '
        Me.UcPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel5.Heading = ""
        Me.UcPanel5.Location = New System.Drawing.Point(4, 350)
        Me.UcPanel5.Name = "UcPanel5"
        Me.UcPanel5.Size = New System.Drawing.Size(436, 140)
        Me.UcPanel5.TabIndex = 3
        '
        'UcPanel3
        '
        Me.UcPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel3.Heading = ""
        Me.UcPanel3.Location = New System.Drawing.Point(4, 194)
        Me.UcPanel3.Name = "UcPanel3"
        Me.UcPanel3.Size = New System.Drawing.Size(436, 149)
        Me.UcPanel3.TabIndex = 3
        '
        'UcPanel2
        '
        Me.UcPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel2.Heading = ""
        Me.UcPanel2.Location = New System.Drawing.Point(445, 3)
        Me.UcPanel2.Name = "UcPanel2"
        Me.UcPanel2.Size = New System.Drawing.Size(391, 186)
        Me.UcPanel2.TabIndex = 2
        '
        'UcPanel1
        '
        Me.UcPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcPanel1.Heading = ""
        Me.UcPanel1.Location = New System.Drawing.Point(4, 3)
        Me.UcPanel1.Name = "UcPanel1"
        Me.UcPanel1.Size = New System.Drawing.Size(436, 185)
        Me.UcPanel1.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.btnSendEmailReport)
        Me.Panel5.Controls.Add(Me.cmbEmailGroup)
        Me.Panel5.Controls.Add(Me.dtpToDate)
        Me.Panel5.Controls.Add(Me.dtpForDate)
        Me.Panel5.Controls.Add(Me.cmbReportFor)
        Me.Panel5.Controls.Add(Me.lblTo)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(841, 37)
        Me.Panel5.TabIndex = 0
        '
        'btnSendEmailReport
        '
        Me.btnSendEmailReport.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSendEmailReport.Location = New System.Drawing.Point(698, 0)
        Me.btnSendEmailReport.Name = "btnSendEmailReport"
        Me.btnSendEmailReport.Size = New System.Drawing.Size(141, 35)
        Me.btnSendEmailReport.TabIndex = 4
        Me.btnSendEmailReport.Text = "Send Email Report"
        Me.btnSendEmailReport.UseVisualStyleBackColor = True
        '
        'cmbEmailGroup
        '
        Me.cmbEmailGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmailGroup.FormattingEnabled = True
        Me.cmbEmailGroup.Location = New System.Drawing.Point(571, 7)
        Me.cmbEmailGroup.Name = "cmbEmailGroup"
        Me.cmbEmailGroup.Size = New System.Drawing.Size(121, 21)
        Me.cmbEmailGroup.TabIndex = 3
        '
        'dtpToDate
        '
        Me.dtpToDate.CustomFormat = "dd-MMM-yyyy"
        Me.dtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToDate.Location = New System.Drawing.Point(367, 7)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(116, 20)
        Me.dtpToDate.TabIndex = 2
        '
        'dtpForDate
        '
        Me.dtpForDate.CustomFormat = "dd-MMM-yyyy"
        Me.dtpForDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpForDate.Location = New System.Drawing.Point(219, 7)
        Me.dtpForDate.Name = "dtpForDate"
        Me.dtpForDate.Size = New System.Drawing.Size(116, 20)
        Me.dtpForDate.TabIndex = 2
        '
        'cmbReportFor
        '
        Me.cmbReportFor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReportFor.FormattingEnabled = True
        Me.cmbReportFor.Items.AddRange(New Object() {"", "Today", "Yesterday", "This Month", "Selected Date", "Custom Range"})
        Me.cmbReportFor.Location = New System.Drawing.Point(81, 7)
        Me.cmbReportFor.Name = "cmbReportFor"
        Me.cmbReportFor.Size = New System.Drawing.Size(132, 21)
        Me.cmbReportFor.TabIndex = 1
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(341, 10)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(20, 13)
        Me.lblTo.TabIndex = 0
        Me.lblTo.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(505, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Email Group"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Report For "
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.lblHospitalName)
        Me.Panel7.Location = New System.Drawing.Point(9, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(241, 88)
        Me.Panel7.TabIndex = 1
        '
        'lblHospitalName
        '
        Me.lblHospitalName.AutoSize = True
        Me.lblHospitalName.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHospitalName.Location = New System.Drawing.Point(9, 13)
        Me.lblHospitalName.Name = "lblHospitalName"
        Me.lblHospitalName.Size = New System.Drawing.Size(216, 26)
        Me.lblHospitalName.TabIndex = 0
        Me.lblHospitalName.Text = "Fenvanix Eye Hospital"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(65, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Dashboard"
        '
        'frmDashboard_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 577)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDashboard_01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDashboard_01"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDashboardHeader As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnDoctorWise As System.Windows.Forms.Button
    Friend WithEvents btnSalesPerson As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents UcPanel6 As Eye_Hospital.ucPanel
    Friend WithEvents UcPanel4 As Eye_Hospital.ucPanel
    Friend WithEvents UcPanel5 As Eye_Hospital.ucPanel
    Friend WithEvents UcPanel3 As Eye_Hospital.ucPanel
    Friend WithEvents UcPanel2 As Eye_Hospital.ucPanel
    Friend WithEvents UcPanel1 As Eye_Hospital.ucPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmbReportFor As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpForDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSendEmailReport As System.Windows.Forms.Button
    Friend WithEvents cmbEmailGroup As System.Windows.Forms.ComboBox
    Friend WithEvents dtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnReportPageIV As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblHospitalName As System.Windows.Forms.Label
End Class
