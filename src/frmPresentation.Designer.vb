<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPresentation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtQuotNo = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtAdd3 = New System.Windows.Forms.TextBox
        Me.txtAdd2 = New System.Windows.Forms.TextBox
        Me.txtAdd1 = New System.Windows.Forms.TextBox
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.dtpDOB = New System.Windows.Forms.DateTimePicker
        Me.txtCName = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTaxRate = New System.Windows.Forms.TextBox
        Me.txtBonRate = New System.Windows.Forms.TextBox
        Me.txtPremium = New System.Windows.Forms.TextBox
        Me.cmbMode = New System.Windows.Forms.ComboBox
        Me.txtSA = New System.Windows.Forms.TextBox
        Me.dtpCDate = New System.Windows.Forms.DateTimePicker
        Me.cmbPlan_Name = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtQuot = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbPlan_No = New System.Windows.Forms.ComboBox
        Me.txtTerm = New System.Windows.Forms.ComboBox
        Me.cmbYer = New System.Windows.Forms.ComboBox
        Me.cmbPPT = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtMoneyBack = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtReinvestment = New System.Windows.Forms.TextBox
        Me.txtAccident = New System.Windows.Forms.TextBox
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
        Me.txtRev = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(575, 50)
        Me.Panel1.TabIndex = 0
        'txtQuotNo
        Me.txtQuotNo.Location = New System.Drawing.Point(85, 60)
        Me.txtQuotNo.Name = "txtQuotNo"
        Me.txtQuotNo.Size = New System.Drawing.Size(100, 20)
        Me.txtQuotNo.TabIndex = 43
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Quotation No:"
        'txtPhone
        Me.txtPhone.Location = New System.Drawing.Point(85, 239)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(121, 20)
        Me.txtPhone.TabIndex = 41
        Me.txtPhone.Text = "0"
        'txtAdd3
        Me.txtAdd3.Location = New System.Drawing.Point(85, 212)
        Me.txtAdd3.Name = "txtAdd3"
        Me.txtAdd3.Size = New System.Drawing.Size(170, 20)
        Me.txtAdd3.TabIndex = 40
        'txtAdd2
        Me.txtAdd2.Location = New System.Drawing.Point(85, 190)
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.Size = New System.Drawing.Size(170, 20)
        Me.txtAdd2.TabIndex = 39
        'txtAdd1
        Me.txtAdd1.Location = New System.Drawing.Point(85, 168)
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.Size = New System.Drawing.Size(170, 20)
        Me.txtAdd1.TabIndex = 38
        'txtAge
        Me.txtAge.Location = New System.Drawing.Point(85, 141)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(30, 20)
        Me.txtAge.TabIndex = 37
        'dtpDOB
        Me.dtpDOB.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDOB.Location = New System.Drawing.Point(85, 114)
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Size = New System.Drawing.Size(92, 20)
        Me.dtpDOB.TabIndex = 36
        'txtCName
        Me.txtCName.Location = New System.Drawing.Point(85, 87)
        Me.txtCName.Name = "txtCName"
        Me.txtCName.Size = New System.Drawing.Size(192, 20)
        Me.txtCName.TabIndex = 35
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(24, 241)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Phone No:"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(34, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Address:"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Age:"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Date of Birth:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Name of Client:"
        'txtTaxRate
        Me.txtTaxRate.Location = New System.Drawing.Point(379, 249)
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(48, 20)
        Me.txtTaxRate.TabIndex = 59
        Me.txtTaxRate.Text = "0"
        'txtBonRate
        Me.txtBonRate.Location = New System.Drawing.Point(379, 222)
        Me.txtBonRate.Name = "txtBonRate"
        Me.txtBonRate.Size = New System.Drawing.Size(48, 20)
        Me.txtBonRate.TabIndex = 58
        Me.txtBonRate.Text = "0"
        'txtPremium
        Me.txtPremium.Location = New System.Drawing.Point(379, 195)
        Me.txtPremium.Name = "txtPremium"
        Me.txtPremium.Size = New System.Drawing.Size(100, 20)
        Me.txtPremium.TabIndex = 57
        Me.txtPremium.Text = "0"
        'cmbMode
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Items.AddRange(New Object() {"SSS", "Monthly", "Quarterly", "Half-Yearly", "Yearly", "Single"})
        Me.cmbMode.Location = New System.Drawing.Point(379, 167)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.Size = New System.Drawing.Size(100, 21)
        Me.cmbMode.TabIndex = 56
        'txtSA
        Me.txtSA.Location = New System.Drawing.Point(379, 141)
        Me.txtSA.Name = "txtSA"
        Me.txtSA.Size = New System.Drawing.Size(88, 20)
        Me.txtSA.TabIndex = 55
        Me.txtSA.Text = "0"
        'dtpCDate
        Me.dtpCDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCDate.Location = New System.Drawing.Point(379, 114)
        Me.dtpCDate.Name = "dtpCDate"
        Me.dtpCDate.Size = New System.Drawing.Size(88, 20)
        Me.dtpCDate.TabIndex = 54
        'cmbPlan_Name
        Me.cmbPlan_Name.FormattingEnabled = True
        Me.cmbPlan_Name.Location = New System.Drawing.Point(379, 59)
        Me.cmbPlan_Name.Name = "cmbPlan_Name"
        Me.cmbPlan_Name.Size = New System.Drawing.Size(186, 21)
        Me.cmbPlan_Name.TabIndex = 52
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(320, 251)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Tax Rate:"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(308, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "Bonus Rate:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(324, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Premium:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(293, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 13)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Payment Mode:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(302, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Sum Assured:"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(341, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Date:"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(470, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Term:"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(312, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Plan Name:"
        'Button1
        Me.Button1.Location = New System.Drawing.Point(176, 307)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(260, 307)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        'txtQuot
        Me.txtQuot.Location = New System.Drawing.Point(16, 361)
        Me.txtQuot.Name = "txtQuot"
        Me.txtQuot.Size = New System.Drawing.Size(19, 20)
        Me.txtQuot.TabIndex = 62
        Me.txtQuot.Text = "0"
        Me.txtQuot.Visible = False
        'Button3
        Me.Button3.Location = New System.Drawing.Point(92, 307)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 63
        Me.Button3.Text = "New"
        Me.Button3.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 89)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Plan No:"
        'cmbPlan_No
        Me.cmbPlan_No.FormattingEnabled = True
        Me.cmbPlan_No.Location = New System.Drawing.Point(379, 86)
        Me.cmbPlan_No.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPlan_No.Name = "cmbPlan_No"
        Me.cmbPlan_No.Size = New System.Drawing.Size(65, 21)
        Me.cmbPlan_No.TabIndex = 64
        'txtTerm
        Me.txtTerm.FormattingEnabled = True
        Me.txtTerm.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.txtTerm.Location = New System.Drawing.Point(507, 85)
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Size = New System.Drawing.Size(58, 21)
        Me.txtTerm.TabIndex = 66
        Me.txtTerm.Text = "0"
        'cmbYer
        Me.cmbYer.FormattingEnabled = True
        Me.cmbYer.Items.AddRange(New Object() {"1st", "Sub"})
        Me.cmbYer.Location = New System.Drawing.Point(507, 140)
        Me.cmbYer.Name = "cmbYer"
        Me.cmbYer.Size = New System.Drawing.Size(58, 21)
        Me.cmbYer.TabIndex = 69
        Me.cmbYer.Visible = False
        'cmbPPT
        Me.cmbPPT.FormattingEnabled = True
        Me.cmbPPT.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.cmbPPT.Location = New System.Drawing.Point(507, 113)
        Me.cmbPPT.Name = "cmbPPT"
        Me.cmbPPT.Size = New System.Drawing.Size(58, 21)
        Me.cmbPPT.TabIndex = 68
        Me.cmbPPT.Text = "0"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(473, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "PPT:"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.txtMoneyBack)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.txtReinvestment)
        Me.GroupBox5.Controls.Add(Me.txtAccident)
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
        Me.GroupBox5.Location = New System.Drawing.Point(588, 56)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(262, 285)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Calculas"
        'txtMoneyBack
        Me.txtMoneyBack.Location = New System.Drawing.Point(143, 218)
        Me.txtMoneyBack.Name = "txtMoneyBack"
        Me.txtMoneyBack.Size = New System.Drawing.Size(100, 20)
        Me.txtMoneyBack.TabIndex = 73
        Me.txtMoneyBack.Text = "0"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(143, 237)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "Reinvestment"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(143, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "MoneyBack"
        'txtReinvestment
        Me.txtReinvestment.Location = New System.Drawing.Point(143, 253)
        Me.txtReinvestment.Name = "txtReinvestment"
        Me.txtReinvestment.Size = New System.Drawing.Size(100, 20)
        Me.txtReinvestment.TabIndex = 74
        Me.txtReinvestment.Text = "0"
        'txtAccident
        Me.txtAccident.Location = New System.Drawing.Point(143, 139)
        Me.txtAccident.Name = "txtAccident"
        Me.txtAccident.Size = New System.Drawing.Size(54, 20)
        Me.txtAccident.TabIndex = 72
        Me.txtAccident.Text = "0"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(143, 163)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 13)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "txtB"
        'txtB
        Me.txtB.Location = New System.Drawing.Point(143, 179)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(100, 20)
        Me.txtB.TabIndex = 21
        Me.txtB.Text = "0"
        'txtAccidentFigure
        Me.txtAccidentFigure.Location = New System.Drawing.Point(198, 139)
        Me.txtAccidentFigure.Name = "txtAccidentFigure"
        Me.txtAccidentFigure.Size = New System.Drawing.Size(45, 20)
        Me.txtAccidentFigure.TabIndex = 20
        Me.txtAccidentFigure.Text = "0"
        'txtLsa1000
        Me.txtLsa1000.Location = New System.Drawing.Point(143, 102)
        Me.txtLsa1000.Name = "txtLsa1000"
        Me.txtLsa1000.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa1000.TabIndex = 19
        Me.txtLsa1000.Text = "0"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(140, 87)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "LSA above 1"
        'txtLsa100
        Me.txtLsa100.Location = New System.Drawing.Point(143, 64)
        Me.txtLsa100.Name = "txtLsa100"
        Me.txtLsa100.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa100.TabIndex = 17
        Me.txtLsa100.Text = "0"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(140, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "LSA 50 to 1"
        'txtLsa50
        Me.txtLsa50.Location = New System.Drawing.Point(143, 26)
        Me.txtLsa50.Name = "txtLsa50"
        Me.txtLsa50.Size = New System.Drawing.Size(100, 20)
        Me.txtLsa50.TabIndex = 15
        Me.txtLsa50.Text = "0"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(140, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "LSA Upto 50"
        'txtHyRebate
        Me.txtHyRebate.Location = New System.Drawing.Point(15, 252)
        Me.txtHyRebate.Name = "txtHyRebate"
        Me.txtHyRebate.Size = New System.Drawing.Size(100, 20)
        Me.txtHyRebate.TabIndex = 13
        Me.txtHyRebate.Text = "0"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 237)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Half Yearly Rebate"
        'txtYRebate
        Me.txtYRebate.Location = New System.Drawing.Point(15, 214)
        Me.txtYRebate.Name = "txtYRebate"
        Me.txtYRebate.Size = New System.Drawing.Size(100, 20)
        Me.txtYRebate.TabIndex = 11
        Me.txtYRebate.Text = "0"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Yearly Rebate"
        'txtMainFactors
        Me.txtMainFactors.Location = New System.Drawing.Point(15, 176)
        Me.txtMainFactors.Name = "txtMainFactors"
        Me.txtMainFactors.Size = New System.Drawing.Size(100, 20)
        Me.txtMainFactors.TabIndex = 9
        Me.txtMainFactors.Text = "0"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 161)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Factors"
        'txtMaxTerm
        Me.txtMaxTerm.Location = New System.Drawing.Point(15, 139)
        Me.txtMaxTerm.Name = "txtMaxTerm"
        Me.txtMaxTerm.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxTerm.TabIndex = 7
        Me.txtMaxTerm.Text = "0"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Maximum Term"
        'txtMinTerm
        Me.txtMinTerm.Location = New System.Drawing.Point(15, 102)
        Me.txtMinTerm.Name = "txtMinTerm"
        Me.txtMinTerm.Size = New System.Drawing.Size(100, 20)
        Me.txtMinTerm.TabIndex = 5
        Me.txtMinTerm.Text = "0"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Minimum Term"
        'txtMaxAge
        Me.txtMaxAge.Location = New System.Drawing.Point(15, 64)
        Me.txtMaxAge.Name = "txtMaxAge"
        Me.txtMaxAge.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxAge.TabIndex = 3
        Me.txtMaxAge.Text = "0"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Maximum Age"
        'txtMinAge
        Me.txtMinAge.Location = New System.Drawing.Point(15, 26)
        Me.txtMinAge.Name = "txtMinAge"
        Me.txtMinAge.Size = New System.Drawing.Size(100, 20)
        Me.txtMinAge.TabIndex = 1
        Me.txtMinAge.Text = "0"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Minimum Age"
        'txtRev
        Me.txtRev.Location = New System.Drawing.Point(856, 309)
        Me.txtRev.Name = "txtRev"
        Me.txtRev.Size = New System.Drawing.Size(61, 20)
        Me.txtRev.TabIndex = 72
        Me.txtRev.Text = "0"
        'Button4
        Me.Button4.Location = New System.Drawing.Point(365, 307)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 23)
        Me.Button4.TabIndex = 73
        Me.Button4.Text = "View/Print Report"
        Me.Button4.UseVisualStyleBackColor = True
        'frmPresentation
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 343)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtRev)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.cmbYer)
        Me.Controls.Add(Me.cmbPPT)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtTerm)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbPlan_No)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtQuot)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.txtBonRate)
        Me.Controls.Add(Me.txtPremium)
        Me.Controls.Add(Me.cmbMode)
        Me.Controls.Add(Me.txtSA)
        Me.Controls.Add(Me.dtpCDate)
        Me.Controls.Add(Me.cmbPlan_Name)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtQuotNo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtAdd3)
        Me.Controls.Add(Me.txtAdd2)
        Me.Controls.Add(Me.txtAdd1)
        Me.Controls.Add(Me.txtAge)
        Me.Controls.Add(Me.dtpDOB)
        Me.Controls.Add(Me.txtCName)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPresentation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prospect Client"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtQuotNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents dtpDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtCName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txtBonRate As System.Windows.Forms.TextBox
    Friend WithEvents txtPremium As System.Windows.Forms.TextBox
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtSA As System.Windows.Forms.TextBox
    Friend WithEvents dtpCDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbPlan_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtQuot As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPlan_No As System.Windows.Forms.ComboBox
    Friend WithEvents txtTerm As System.Windows.Forms.ComboBox
    Friend WithEvents cmbYer As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPPT As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoneyBack As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtReinvestment As System.Windows.Forms.TextBox
    Friend WithEvents txtAccident As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents txtAccidentFigure As System.Windows.Forms.TextBox
    Friend WithEvents txtLsa1000 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtLsa100 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLsa50 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtHyRebate As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtYRebate As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtMainFactors As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtMaxTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMinTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMaxAge As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMinAge As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtRev As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
