<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrialRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrialRegistration))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnOpenWebsite = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnRegistration = New System.Windows.Forms.Button()
        Me.err1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmbBusinessType = New Eye_Hospital.CustomComboBox()
        Me.txtMarketingContactNo = New Eye_Hospital.CustomInput()
        Me.txtMarketingPersonName = New Eye_Hospital.CustomInput()
        Me.cmbDownloadFromUrl = New Eye_Hospital.CustomComboBox()
        Me.cmbHowComeToKnow = New Eye_Hospital.CustomComboBox()
        Me.txtContactNumber = New Eye_Hospital.CustomInput()
        Me.txtContactPersonName = New Eye_Hospital.CustomInput()
        Me.txtWebsite = New Eye_Hospital.CustomInput()
        Me.txtEmail = New Eye_Hospital.CustomInput()
        Me.txtCountry = New Eye_Hospital.CustomInput()
        Me.txtPinCode = New Eye_Hospital.CustomInput()
        Me.txtState = New Eye_Hospital.CustomInput()
        Me.txtCity = New Eye_Hospital.CustomInput()
        Me.txtAddressLine2 = New Eye_Hospital.CustomInput()
        Me.txtAddressLine1 = New Eye_Hospital.CustomInput()
        Me.txtCompanyName = New Eye_Hospital.CustomInput()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(385, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.eye_banner
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(383, -1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(665, 100)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(1021, -1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(27, 28)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter Your Contact Information for Registration or Purchase :"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1047, 547)
        Me.ShapeContainer1.TabIndex = 6
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(12, 441)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(538, 91)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(558, 298)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(478, 109)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(557, 175)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(478, 112)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(13, 175)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(537, 231)
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 370
        Me.LineShape1.Y1 = 136
        Me.LineShape1.Y2 = 136
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Details of the Hospital"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(31, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Name of the Hospital"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(31, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Address Line 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(31, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Address Line 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(36, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "City"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(179, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "State"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(322, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Pin Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(433, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Country"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(322, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 16)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Website"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(559, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(233, 16)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Details of the Owner / Contact Person :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(571, 190)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 16)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Contact Person Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(571, 223)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Contact Number"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(571, 308)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "How do you know about us :-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(571, 345)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(409, 16)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Name of the website from where you have downloaded this software"
        '
        'btnOpenWebsite
        '
        Me.btnOpenWebsite.Location = New System.Drawing.Point(902, 364)
        Me.btnOpenWebsite.Name = "btnOpenWebsite"
        Me.btnOpenWebsite.Size = New System.Drawing.Size(115, 25)
        Me.btnOpenWebsite.TabIndex = 9
        Me.btnOpenWebsite.Text = "Open Website"
        Me.btnOpenWebsite.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(14, 418)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(499, 16)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "If you got this Application from a marketing person / your friend, please let us " & _
            "know :-"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(31, 457)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(153, 16)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Marketing Person Name"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(31, 487)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Contact Number"
        '
        'btnRegistration
        '
        Me.btnRegistration.BackgroundImage = My.Resources.Resources.bg8
        Me.btnRegistration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRegistration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistration.ForeColor = System.Drawing.Color.Beige
        Me.btnRegistration.Location = New System.Drawing.Point(557, 441)
        Me.btnRegistration.Name = "btnRegistration"
        Me.btnRegistration.Size = New System.Drawing.Size(478, 62)
        Me.btnRegistration.TabIndex = 10
        Me.btnRegistration.Text = "Register For Free Trial Account"
        Me.btnRegistration.UseVisualStyleBackColor = True
        '
        'err1
        '
        Me.err1.ContainerControl = Me
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(571, 256)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Email ID"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(36, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Business Type"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.NORVEVEL_LOGO
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 99)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'cmbBusinessType
        '
        Me.cmbBusinessType.BackColor = System.Drawing.Color.White
        Me.cmbBusinessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBusinessType.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBusinessType.ForeColor = System.Drawing.Color.Black
        Me.cmbBusinessType.FormattingEnabled = True
        Me.cmbBusinessType.Items.AddRange(New Object() {"", "Eye Hospital", "General Hospital", "Optical Store", "Other"})
        Me.cmbBusinessType.Location = New System.Drawing.Point(34, 364)
        Me.cmbBusinessType.Name = "cmbBusinessType"
        Me.cmbBusinessType.Size = New System.Drawing.Size(280, 25)
        Me.cmbBusinessType.TabIndex = 23
        '
        'txtMarketingContactNo
        '
        Me.txtMarketingContactNo.BackColor = System.Drawing.Color.White
        Me.txtMarketingContactNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarketingContactNo.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtMarketingContactNo.ForeColor = System.Drawing.Color.Black
        Me.txtMarketingContactNo.Location = New System.Drawing.Point(220, 485)
        Me.txtMarketingContactNo.MouseGone = System.Drawing.Color.White
        Me.txtMarketingContactNo.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtMarketingContactNo.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtMarketingContactNo.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMarketingContactNo.Name = "txtMarketingContactNo"
        Me.txtMarketingContactNo.Size = New System.Drawing.Size(316, 24)
        Me.txtMarketingContactNo.TabIndex = 7
        '
        'txtMarketingPersonName
        '
        Me.txtMarketingPersonName.BackColor = System.Drawing.Color.White
        Me.txtMarketingPersonName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarketingPersonName.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtMarketingPersonName.ForeColor = System.Drawing.Color.Black
        Me.txtMarketingPersonName.Location = New System.Drawing.Point(220, 455)
        Me.txtMarketingPersonName.MouseGone = System.Drawing.Color.White
        Me.txtMarketingPersonName.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtMarketingPersonName.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtMarketingPersonName.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMarketingPersonName.Name = "txtMarketingPersonName"
        Me.txtMarketingPersonName.Size = New System.Drawing.Size(316, 24)
        Me.txtMarketingPersonName.TabIndex = 7
        '
        'cmbDownloadFromUrl
        '
        Me.cmbDownloadFromUrl.BackColor = System.Drawing.Color.White
        Me.cmbDownloadFromUrl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDownloadFromUrl.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDownloadFromUrl.ForeColor = System.Drawing.Color.Black
        Me.cmbDownloadFromUrl.FormattingEnabled = True
        Me.cmbDownloadFromUrl.Items.AddRange(New Object() {"", "http://vendor.example", "https://social.example/eyehospitalsoftware", "Other"})
        Me.cmbDownloadFromUrl.Location = New System.Drawing.Point(574, 364)
        Me.cmbDownloadFromUrl.Name = "cmbDownloadFromUrl"
        Me.cmbDownloadFromUrl.Size = New System.Drawing.Size(322, 25)
        Me.cmbDownloadFromUrl.TabIndex = 8
        '
        'cmbHowComeToKnow
        '
        Me.cmbHowComeToKnow.BackColor = System.Drawing.Color.White
        Me.cmbHowComeToKnow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHowComeToKnow.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHowComeToKnow.ForeColor = System.Drawing.Color.Black
        Me.cmbHowComeToKnow.FormattingEnabled = True
        Me.cmbHowComeToKnow.Items.AddRange(New Object() {"", "From Google", "By Friend", "By Relative", "Other"})
        Me.cmbHowComeToKnow.Location = New System.Drawing.Point(764, 307)
        Me.cmbHowComeToKnow.Name = "cmbHowComeToKnow"
        Me.cmbHowComeToKnow.Size = New System.Drawing.Size(253, 25)
        Me.cmbHowComeToKnow.TabIndex = 8
        '
        'txtContactNumber
        '
        Me.txtContactNumber.BackColor = System.Drawing.Color.White
        Me.txtContactNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContactNumber.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtContactNumber.ForeColor = System.Drawing.Color.Black
        Me.txtContactNumber.Location = New System.Drawing.Point(749, 220)
        Me.txtContactNumber.MouseGone = System.Drawing.Color.White
        Me.txtContactNumber.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtContactNumber.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtContactNumber.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtContactNumber.Name = "txtContactNumber"
        Me.txtContactNumber.Size = New System.Drawing.Size(268, 24)
        Me.txtContactNumber.TabIndex = 7
        '
        'txtContactPersonName
        '
        Me.txtContactPersonName.BackColor = System.Drawing.Color.White
        Me.txtContactPersonName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContactPersonName.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtContactPersonName.ForeColor = System.Drawing.Color.Black
        Me.txtContactPersonName.Location = New System.Drawing.Point(749, 187)
        Me.txtContactPersonName.MouseGone = System.Drawing.Color.White
        Me.txtContactPersonName.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtContactPersonName.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtContactPersonName.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtContactPersonName.Name = "txtContactPersonName"
        Me.txtContactPersonName.Size = New System.Drawing.Size(268, 24)
        Me.txtContactPersonName.TabIndex = 7
        '
        'txtWebsite
        '
        Me.txtWebsite.BackColor = System.Drawing.Color.White
        Me.txtWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWebsite.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtWebsite.ForeColor = System.Drawing.Color.Black
        Me.txtWebsite.Location = New System.Drawing.Point(320, 364)
        Me.txtWebsite.MouseGone = System.Drawing.Color.White
        Me.txtWebsite.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtWebsite.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtWebsite.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(216, 24)
        Me.txtWebsite.TabIndex = 7
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtEmail.ForeColor = System.Drawing.Color.Black
        Me.txtEmail.Location = New System.Drawing.Point(749, 250)
        Me.txtEmail.MouseGone = System.Drawing.Color.White
        Me.txtEmail.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtEmail.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtEmail.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(268, 24)
        Me.txtEmail.TabIndex = 7
        '
        'txtCountry
        '
        Me.txtCountry.BackColor = System.Drawing.Color.White
        Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountry.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtCountry.ForeColor = System.Drawing.Color.Black
        Me.txtCountry.Location = New System.Drawing.Point(431, 308)
        Me.txtCountry.MouseGone = System.Drawing.Color.White
        Me.txtCountry.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtCountry.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtCountry.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(105, 24)
        Me.txtCountry.TabIndex = 7
        '
        'txtPinCode
        '
        Me.txtPinCode.BackColor = System.Drawing.Color.White
        Me.txtPinCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPinCode.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtPinCode.ForeColor = System.Drawing.Color.Black
        Me.txtPinCode.Location = New System.Drawing.Point(320, 308)
        Me.txtPinCode.MouseGone = System.Drawing.Color.White
        Me.txtPinCode.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtPinCode.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtPinCode.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPinCode.Name = "txtPinCode"
        Me.txtPinCode.Size = New System.Drawing.Size(105, 24)
        Me.txtPinCode.TabIndex = 7
        '
        'txtState
        '
        Me.txtState.BackColor = System.Drawing.Color.White
        Me.txtState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtState.ForeColor = System.Drawing.Color.Black
        Me.txtState.Location = New System.Drawing.Point(177, 308)
        Me.txtState.MouseGone = System.Drawing.Color.White
        Me.txtState.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtState.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtState.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(137, 24)
        Me.txtState.TabIndex = 7
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.Color.White
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtCity.ForeColor = System.Drawing.Color.Black
        Me.txtCity.Location = New System.Drawing.Point(34, 308)
        Me.txtCity.MouseGone = System.Drawing.Color.White
        Me.txtCity.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtCity.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtCity.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(137, 24)
        Me.txtCity.TabIndex = 7
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddressLine2.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtAddressLine2.ForeColor = System.Drawing.Color.Black
        Me.txtAddressLine2.Location = New System.Drawing.Point(220, 248)
        Me.txtAddressLine2.MouseGone = System.Drawing.Color.White
        Me.txtAddressLine2.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtAddressLine2.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtAddressLine2.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(316, 24)
        Me.txtAddressLine2.TabIndex = 7
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddressLine1.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtAddressLine1.ForeColor = System.Drawing.Color.Black
        Me.txtAddressLine1.Location = New System.Drawing.Point(220, 218)
        Me.txtAddressLine1.MouseGone = System.Drawing.Color.White
        Me.txtAddressLine1.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtAddressLine1.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtAddressLine1.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(316, 24)
        Me.txtAddressLine1.TabIndex = 7
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.txtCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.Location = New System.Drawing.Point(220, 188)
        Me.txtCompanyName.MouseGone = System.Drawing.Color.White
        Me.txtCompanyName.MouseGoneForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.MouseOver = System.Drawing.Color.AliceBlue
        Me.txtCompanyName.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(316, 24)
        Me.txtCompanyName.TabIndex = 7
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(558, 510)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(477, 23)
        Me.ProgressBar1.TabIndex = 25
        '
        'frmTrialRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg8
        Me.ClientSize = New System.Drawing.Size(1047, 547)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cmbBusinessType)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnRegistration)
        Me.Controls.Add(Me.txtMarketingContactNo)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtMarketingPersonName)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnOpenWebsite)
        Me.Controls.Add(Me.cmbDownloadFromUrl)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cmbHowComeToKnow)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtContactNumber)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtContactPersonName)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtWebsite)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtPinCode)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAddressLine2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAddressLine1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTrialRegistration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTrialRegistration"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.err1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As CustomInput
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As CustomInput
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As CustomInput
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCity As CustomInput
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtState As CustomInput
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPinCode As CustomInput
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCountry As CustomInput
    Friend WithEvents txtEmail As CustomInput
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As CustomInput
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtContactPersonName As CustomInput
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtContactNumber As CustomInput
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbHowComeToKnow As CustomComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbDownloadFromUrl As CustomComboBox
    Friend WithEvents btnOpenWebsite As System.Windows.Forms.Button
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtMarketingPersonName As CustomInput
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMarketingContactNo As CustomInput
    Friend WithEvents btnRegistration As System.Windows.Forms.Button
    Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbBusinessType As CustomComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
