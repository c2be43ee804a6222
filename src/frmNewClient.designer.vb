<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewClient
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewClient))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.lblSign = New System.Windows.Forms.Label
        Me.lblPhoto = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtShortName = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAgeProof = New System.Windows.Forms.TextBox
        Me.txtIncomeCode = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtNomineeRlen = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtMedicalCode = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtClient_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPin = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAddress4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAddress3 = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbSex = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpBirth_Date = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmbBranch = New System.Windows.Forms.TextBox
        Me.cmbPolicyType = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtDivOffrCode = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.cmbYer = New System.Windows.Forms.ComboBox
        Me.cmbPPT = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbPlan_Name = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPolicy_No = New System.Windows.Forms.TextBox
        Me.cmbPlan_No = New System.Windows.Forms.ComboBox
        Me.dtpIssue_Date = New System.Windows.Forms.DateTimePicker
        Me.txtSA = New System.Windows.Forms.TextBox
        Me.cmbMode = New System.Windows.Forms.ComboBox
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.txtPremium = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtAgent_Code = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtB = New System.Windows.Forms.TextBox
        Me.txtAccidentFigure = New System.Windows.Forms.TextBox
        Me.txtLsa1000 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtLsa100 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtLsa50 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtHyRebate = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtYRebate = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtMainFactors = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtMaxTerm = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtMinTerm = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtMaxAge = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtMinAge = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtAccident = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(744, 25)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.lblSign)
        Me.GroupBox3.Controls.Add(Me.lblPhoto)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(270, 263)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(462, 190)
        Me.GroupBox3.TabIndex = 65
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Images"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(411, 161)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(411, 94)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lblSign
        '
        Me.lblSign.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSign.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSign.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSign.Location = New System.Drawing.Point(186, 154)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Size = New System.Drawing.Size(219, 30)
        Me.lblSign.TabIndex = 5
        '
        'lblPhoto
        '
        Me.lblPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPhoto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPhoto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhoto.Location = New System.Drawing.Point(186, 87)
        Me.lblPhoto.Name = "lblPhoto"
        Me.lblPhoto.Size = New System.Drawing.Size(219, 30)
        Me.lblPhoto.TabIndex = 4
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(183, 139)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(81, 13)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "Client Signature"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(182, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 13)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Client Photo"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(57, 141)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 43)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(57, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.txtShortName)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.cmbStatus)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.txtAgeProof)
        Me.GroupBox2.Controls.Add(Me.txtIncomeCode)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.txtNomineeRlen)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.txtMedicalCode)
        Me.GroupBox2.Controls.Add(Me.txtAddress2)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(Me.txtClient_Name)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.txtAddress1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtPin)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtAddress4)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtAddress3)
        Me.GroupBox2.Controls.Add(Me.txtPhone)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(462, 222)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Personal Information"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(332, 124)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(108, 13)
        Me.Label46.TabIndex = 77
        Me.Label46.Text = "<< - First letter of reln."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(332, 102)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(115, 13)
        Me.Label45.TabIndex = 76
        Me.Label45.Text = "<< - First letter of code."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(332, 81)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(127, 13)
        Me.Label44.TabIndex = 75
        Me.Label44.Text = "<< - First letter of the doc."
        '
        'txtShortName
        '
        Me.txtShortName.Location = New System.Drawing.Point(396, 30)
        Me.txtShortName.MaxLength = 3
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.Size = New System.Drawing.Size(48, 20)
        Me.txtShortName.TabIndex = 73
        Me.txtShortName.Text = "---"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(327, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 13)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "Initial [Name]"
        '
        'cmbStatus
        '
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Items.AddRange(New Object() {"In Force", "Single Premium", "Surrender", "Lapse", "Paidup", "Fully Paidup", "Maturity Intimation", "Maturity Paidup", "Death Intimation", "Death Paidup", "77"})
        Me.cmbStatus.Location = New System.Drawing.Point(299, 166)
        Me.cmbStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(145, 21)
        Me.cmbStatus.TabIndex = 71
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(255, 169)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 13)
        Me.Label36.TabIndex = 72
        Me.Label36.Text = "Status"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(238, 81)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Age Proof"
        '
        'txtAgeProof
        '
        Me.txtAgeProof.Location = New System.Drawing.Point(299, 78)
        Me.txtAgeProof.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAgeProof.MaxLength = 1
        Me.txtAgeProof.Name = "txtAgeProof"
        Me.txtAgeProof.Size = New System.Drawing.Size(28, 20)
        Me.txtAgeProof.TabIndex = 68
        '
        'txtIncomeCode
        '
        Me.txtIncomeCode.Location = New System.Drawing.Point(299, 143)
        Me.txtIncomeCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncomeCode.Name = "txtIncomeCode"
        Me.txtIncomeCode.Size = New System.Drawing.Size(107, 20)
        Me.txtIncomeCode.TabIndex = 64
        Me.txtIncomeCode.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(215, 124)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 13)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "Nominee Reln."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(220, 102)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Medical Code"
        '
        'txtNomineeRlen
        '
        Me.txtNomineeRlen.Location = New System.Drawing.Point(299, 121)
        Me.txtNomineeRlen.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNomineeRlen.MaxLength = 1
        Me.txtNomineeRlen.Name = "txtNomineeRlen"
        Me.txtNomineeRlen.Size = New System.Drawing.Size(28, 20)
        Me.txtNomineeRlen.TabIndex = 63
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(222, 146)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 13)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Income Code"
        '
        'txtMedicalCode
        '
        Me.txtMedicalCode.Location = New System.Drawing.Point(299, 99)
        Me.txtMedicalCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMedicalCode.MaxLength = 1
        Me.txtMedicalCode.Name = "txtMedicalCode"
        Me.txtMedicalCode.Size = New System.Drawing.Size(28, 20)
        Me.txtMedicalCode.TabIndex = 62
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(84, 77)
        Me.txtAddress2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddress2.MaxLength = 35
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(124, 20)
        Me.txtAddress2.TabIndex = 61
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(299, 55)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(145, 20)
        Me.txtEmail.TabIndex = 28
        '
        'txtClient_Name
        '
        Me.txtClient_Name.Location = New System.Drawing.Point(84, 31)
        Me.txtClient_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtClient_Name.MaxLength = 15
        Me.txtClient_Name.Name = "txtClient_Name"
        Me.txtClient_Name.Size = New System.Drawing.Size(236, 20)
        Me.txtClient_Name.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 34)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Client Name"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(263, 59)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 13)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Email"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(84, 55)
        Me.txtAddress1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(124, 20)
        Me.txtAddress1.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 58)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Address"
        '
        'txtPin
        '
        Me.txtPin.Location = New System.Drawing.Point(84, 144)
        Me.txtPin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPin.MaxLength = 6
        Me.txtPin.Name = "txtPin"
        Me.txtPin.Size = New System.Drawing.Size(94, 20)
        Me.txtPin.TabIndex = 26
        Me.txtPin.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(48, 125)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "State"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(56, 103)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "City"
        '
        'txtAddress4
        '
        Me.txtAddress4.Location = New System.Drawing.Point(84, 122)
        Me.txtAddress4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddress4.MaxLength = 35
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.Size = New System.Drawing.Size(124, 20)
        Me.txtAddress4.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(58, 147)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Pin"
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(84, 100)
        Me.txtAddress3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddress3.MaxLength = 35
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(124, 20)
        Me.txtAddress3.TabIndex = 24
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(84, 166)
        Me.txtPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(124, 20)
        Me.txtPhone.TabIndex = 27
        Me.txtPhone.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(42, 169)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Phone"
        '
        'cmbSex
        '
        Me.cmbSex.FormattingEnabled = True
        Me.cmbSex.Items.AddRange(New Object() {"M", "F", "C", "J"})
        Me.cmbSex.Location = New System.Drawing.Point(86, 339)
        Me.cmbSex.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSex.Name = "cmbSex"
        Me.cmbSex.Size = New System.Drawing.Size(93, 21)
        Me.cmbSex.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 176)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Birth Date"
        '
        'dtpBirth_Date
        '
        Me.dtpBirth_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBirth_Date.Location = New System.Drawing.Point(86, 174)
        Me.dtpBirth_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpBirth_Date.Name = "dtpBirth_Date"
        Me.dtpBirth_Date.Size = New System.Drawing.Size(93, 20)
        Me.dtpBirth_Date.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(53, 342)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Sex"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(52, 199)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Age"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(86, 196)
        Me.txtAge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(53, 20)
        Me.txtAge.TabIndex = 15
        Me.txtAge.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.cmbBranch)
        Me.GroupBox1.Controls.Add(Me.cmbPolicyType)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.txtDivOffrCode)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.cmbYer)
        Me.GroupBox1.Controls.Add(Me.cmbPPT)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbPlan_Name)
        Me.GroupBox1.Controls.Add(Me.txtAge)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.dtpBirth_Date)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtPolicy_No)
        Me.GroupBox1.Controls.Add(Me.cmbPlan_No)
        Me.GroupBox1.Controls.Add(Me.dtpIssue_Date)
        Me.GroupBox1.Controls.Add(Me.txtSA)
        Me.GroupBox1.Controls.Add(Me.cmbMode)
        Me.GroupBox1.Controls.Add(Me.cmbTerm)
        Me.GroupBox1.Controls.Add(Me.txtPremium)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtAgent_Code)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbSex)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 418)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Policy Information"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(155, 318)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 13)
        Me.Label47.TabIndex = 80
        Me.Label47.Text = "<< - Branch Code"
        '
        'cmbBranch
        '
        Me.cmbBranch.Location = New System.Drawing.Point(86, 315)
        Me.cmbBranch.MaxLength = 4
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(65, 20)
        Me.cmbBranch.TabIndex = 79
        '
        'cmbPolicyType
        '
        Me.cmbPolicyType.FormattingEnabled = True
        Me.cmbPolicyType.Items.AddRange(New Object() {"Ordinary", "SSS"})
        Me.cmbPolicyType.Location = New System.Drawing.Point(86, 30)
        Me.cmbPolicyType.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPolicyType.Name = "cmbPolicyType"
        Me.cmbPolicyType.Size = New System.Drawing.Size(93, 21)
        Me.cmbPolicyType.TabIndex = 55
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(17, 32)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 13)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Policy Type"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 394)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Div. Offr. Code"
        '
        'txtDivOffrCode
        '
        Me.txtDivOffrCode.Location = New System.Drawing.Point(86, 391)
        Me.txtDivOffrCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDivOffrCode.MaxLength = 7
        Me.txtDivOffrCode.Name = "txtDivOffrCode"
        Me.txtDivOffrCode.Size = New System.Drawing.Size(83, 20)
        Me.txtDivOffrCode.TabIndex = 53
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(173, 289)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 23)
        Me.Button7.TabIndex = 52
        Me.Button7.Text = "C"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cmbYer
        '
        Me.cmbYer.FormattingEnabled = True
        Me.cmbYer.Items.AddRange(New Object() {"1st", "Sub"})
        Me.cmbYer.Location = New System.Drawing.Point(173, 148)
        Me.cmbYer.Name = "cmbYer"
        Me.cmbYer.Size = New System.Drawing.Size(68, 21)
        Me.cmbYer.TabIndex = 51
        Me.cmbYer.Visible = False
        '
        'cmbPPT
        '
        Me.cmbPPT.FormattingEnabled = True
        Me.cmbPPT.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.cmbPPT.Location = New System.Drawing.Point(86, 149)
        Me.cmbPPT.Name = "cmbPPT"
        Me.cmbPPT.Size = New System.Drawing.Size(65, 21)
        Me.cmbPPT.TabIndex = 50
        Me.cmbPPT.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "PPT"
        '
        'cmbPlan_Name
        '
        Me.cmbPlan_Name.FormattingEnabled = True
        Me.cmbPlan_Name.Location = New System.Drawing.Point(86, 77)
        Me.cmbPlan_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPlan_Name.Name = "cmbPlan_Name"
        Me.cmbPlan_Name.Size = New System.Drawing.Size(155, 21)
        Me.cmbPlan_Name.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 56)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Policy No"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 79)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Plan Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(34, 105)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Plan No"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(19, 221)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Issue Date"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 245)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Sum Assured"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(43, 269)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Mode"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(30, 293)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Premium"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(36, 316)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 13)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Branch"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 371)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Agent Code"
        '
        'txtPolicy_No
        '
        Me.txtPolicy_No.Location = New System.Drawing.Point(86, 54)
        Me.txtPolicy_No.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPolicy_No.Name = "txtPolicy_No"
        Me.txtPolicy_No.Size = New System.Drawing.Size(115, 20)
        Me.txtPolicy_No.TabIndex = 1
        '
        'cmbPlan_No
        '
        Me.cmbPlan_No.FormattingEnabled = True
        Me.cmbPlan_No.Location = New System.Drawing.Point(86, 102)
        Me.cmbPlan_No.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPlan_No.Name = "cmbPlan_No"
        Me.cmbPlan_No.Size = New System.Drawing.Size(65, 21)
        Me.cmbPlan_No.TabIndex = 3
        '
        'dtpIssue_Date
        '
        Me.dtpIssue_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpIssue_Date.Location = New System.Drawing.Point(86, 219)
        Me.dtpIssue_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpIssue_Date.Name = "dtpIssue_Date"
        Me.dtpIssue_Date.Size = New System.Drawing.Size(83, 20)
        Me.dtpIssue_Date.TabIndex = 5
        '
        'txtSA
        '
        Me.txtSA.Location = New System.Drawing.Point(86, 243)
        Me.txtSA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSA.Name = "txtSA"
        Me.txtSA.Size = New System.Drawing.Size(83, 20)
        Me.txtSA.TabIndex = 6
        Me.txtSA.Text = "0"
        '
        'cmbMode
        '
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Items.AddRange(New Object() {"M", "Q", "H", "Y", "S"})
        Me.cmbMode.Location = New System.Drawing.Point(86, 267)
        Me.cmbMode.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.Size = New System.Drawing.Size(83, 21)
        Me.cmbMode.TabIndex = 7
        '
        'cmbTerm
        '
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.cmbTerm.Location = New System.Drawing.Point(86, 127)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(65, 21)
        Me.cmbTerm.TabIndex = 4
        Me.cmbTerm.Text = "0"
        '
        'txtPremium
        '
        Me.txtPremium.Location = New System.Drawing.Point(86, 291)
        Me.txtPremium.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPremium.Name = "txtPremium"
        Me.txtPremium.Size = New System.Drawing.Size(83, 20)
        Me.txtPremium.TabIndex = 8
        Me.txtPremium.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(47, 129)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 13)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "Term"
        '
        'txtAgent_Code
        '
        Me.txtAgent_Code.Location = New System.Drawing.Point(86, 368)
        Me.txtAgent_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAgent_Code.MaxLength = 9
        Me.txtAgent_Code.Name = "txtAgent_Code"
        Me.txtAgent_Code.Size = New System.Drawing.Size(83, 20)
        Me.txtAgent_Code.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(295, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(374, 481)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.txtB)
        Me.GroupBox5.Controls.Add(Me.txtAccidentFigure)
        Me.GroupBox5.Controls.Add(Me.txtLsa1000)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.txtLsa100)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.txtLsa50)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.txtHyRebate)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.txtYRebate)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.txtMainFactors)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.txtMaxTerm)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.txtMinTerm)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.txtMaxAge)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.txtMinAge)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Location = New System.Drawing.Point(743, 35)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(135, 469)
        Me.GroupBox5.TabIndex = 70
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Calculas"
        Me.GroupBox5.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(15, 427)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 13)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "txtB"
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(15, 443)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(100, 20)
        Me.txtB.TabIndex = 21
        '
        'txtAccidentFigure
        '
        Me.txtAccidentFigure.Location = New System.Drawing.Point(70, 403)
        Me.txtAccidentFigure.Name = "txtAccidentFigure"
        Me.txtAccidentFigure.Size = New System.Drawing.Size(45, 20)
        Me.txtAccidentFigure.TabIndex = 20
        Me.txtAccidentFigure.Text = "0"
        '
        'txtLsa1000
        '
        Me.txtLsa1000.Location = New System.Drawing.Point(15, 366)
        Me.txtLsa1000.Name = "txtLsa1000"
        Me.txtLsa1000.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa1000.TabIndex = 19
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 351)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "LSA above 1"
        '
        'txtLsa100
        '
        Me.txtLsa100.Location = New System.Drawing.Point(15, 328)
        Me.txtLsa100.Name = "txtLsa100"
        Me.txtLsa100.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa100.TabIndex = 17
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 313)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "LSA 50 to 1"
        '
        'txtLsa50
        '
        Me.txtLsa50.Location = New System.Drawing.Point(15, 290)
        Me.txtLsa50.Name = "txtLsa50"
        Me.txtLsa50.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa50.TabIndex = 15
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 275)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "LSA Upto 50"
        '
        'txtHyRebate
        '
        Me.txtHyRebate.Location = New System.Drawing.Point(15, 252)
        Me.txtHyRebate.Name = "txtHyRebate"
        Me.txtHyRebate.Size = New System.Drawing.Size(100, 20)
        Me.txtHyRebate.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 237)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Half Yearly Rebate"
        '
        'txtYRebate
        '
        Me.txtYRebate.Location = New System.Drawing.Point(15, 214)
        Me.txtYRebate.Name = "txtYRebate"
        Me.txtYRebate.Size = New System.Drawing.Size(100, 20)
        Me.txtYRebate.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Yearly Rebate"
        '
        'txtMainFactors
        '
        Me.txtMainFactors.Location = New System.Drawing.Point(15, 176)
        Me.txtMainFactors.Name = "txtMainFactors"
        Me.txtMainFactors.Size = New System.Drawing.Size(100, 20)
        Me.txtMainFactors.TabIndex = 9
        Me.txtMainFactors.Text = "0.00"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 161)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Factors"
        '
        'txtMaxTerm
        '
        Me.txtMaxTerm.Location = New System.Drawing.Point(15, 139)
        Me.txtMaxTerm.Name = "txtMaxTerm"
        Me.txtMaxTerm.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxTerm.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Maximum Term"
        '
        'txtMinTerm
        '
        Me.txtMinTerm.Location = New System.Drawing.Point(15, 102)
        Me.txtMinTerm.Name = "txtMinTerm"
        Me.txtMinTerm.Size = New System.Drawing.Size(100, 20)
        Me.txtMinTerm.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Minimum Term"
        '
        'txtMaxAge
        '
        Me.txtMaxAge.Location = New System.Drawing.Point(15, 64)
        Me.txtMaxAge.Name = "txtMaxAge"
        Me.txtMaxAge.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxAge.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Maximum Age"
        '
        'txtMinAge
        '
        Me.txtMinAge.Location = New System.Drawing.Point(15, 26)
        Me.txtMinAge.Name = "txtMinAge"
        Me.txtMinAge.Size = New System.Drawing.Size(100, 20)
        Me.txtMinAge.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Minimum Age"
        '
        'txtAccident
        '
        Me.txtAccident.Location = New System.Drawing.Point(762, 438)
        Me.txtAccident.Name = "txtAccident"
        Me.txtAccident.Size = New System.Drawing.Size(54, 20)
        Me.txtAccident.TabIndex = 21
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(759, 423)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 13)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "Accidental"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(704, 484)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(24, 20)
        Me.TextBox1.TabIndex = 78
        Me.TextBox1.Text = "21"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(674, 484)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(24, 20)
        Me.TextBox2.TabIndex = 79
        Me.TextBox2.Text = "O"
        Me.TextBox2.Visible = False
        '
        'frmNewClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 518)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtAccident)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNewClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Client"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblSign As System.Windows.Forms.Label
    Friend WithEvents lblPhoto As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtAgeProof As System.Windows.Forms.TextBox
    Friend WithEvents txtIncomeCode As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtNomineeRlen As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtMedicalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtClient_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPin As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbSex As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpBirth_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbBranch As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtDivOffrCode As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cmbYer As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPlan_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPolicy_No As System.Windows.Forms.TextBox
    Friend WithEvents dtpIssue_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAgent_Code As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLsa1000 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtLsa100 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLsa50 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtMaxTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMinTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMaxAge As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMinAge As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAccident As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
End Class
