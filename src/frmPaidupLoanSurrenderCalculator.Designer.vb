<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaidupLoanSurrenderCalculator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaidupLoanSurrenderCalculator))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbClient_ID = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbPlan_Name = New System.Windows.Forms.ComboBox
        Me.txtPlan_No = New System.Windows.Forms.TextBox
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.txtSA = New System.Windows.Forms.TextBox
        Me.cmbPremiumYears = New System.Windows.Forms.ComboBox
        Me.dtpIssue_Date = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtRSurrender = New System.Windows.Forms.TextBox
        Me.txtRLoan = New System.Windows.Forms.TextBox
        Me.txtRPaidup = New System.Windows.Forms.TextBox
        Me.txtBonus = New System.Windows.Forms.TextBox
        Me.txtSFactors = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMonth = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(741, 50)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Plan Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(64, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Plan No:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(78, 239)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Term:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Sum Assured:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 325)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Premium Paid Upto:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(51, 296)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Issue Date:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(47, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Client ID:"
        '
        'cmbClient_ID
        '
        Me.cmbClient_ID.FormattingEnabled = True
        Me.cmbClient_ID.Location = New System.Drawing.Point(104, 39)
        Me.cmbClient_ID.Name = "cmbClient_ID"
        Me.cmbClient_ID.Size = New System.Drawing.Size(173, 21)
        Me.cmbClient_ID.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.cmbClient_ID)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(465, 100)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Existing Clients"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(282, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Load"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbPlan_Name
        '
        Me.cmbPlan_Name.FormattingEnabled = True
        Me.cmbPlan_Name.Location = New System.Drawing.Point(119, 181)
        Me.cmbPlan_Name.Name = "cmbPlan_Name"
        Me.cmbPlan_Name.Size = New System.Drawing.Size(173, 21)
        Me.cmbPlan_Name.TabIndex = 10
        '
        'txtPlan_No
        '
        Me.txtPlan_No.Location = New System.Drawing.Point(119, 208)
        Me.txtPlan_No.Name = "txtPlan_No"
        Me.txtPlan_No.Size = New System.Drawing.Size(50, 20)
        Me.txtPlan_No.TabIndex = 11
        '
        'cmbTerm
        '
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70"})
        Me.cmbTerm.Location = New System.Drawing.Point(119, 236)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(50, 21)
        Me.cmbTerm.TabIndex = 12
        Me.cmbTerm.Text = "0"
        '
        'txtSA
        '
        Me.txtSA.Location = New System.Drawing.Point(119, 265)
        Me.txtSA.Name = "txtSA"
        Me.txtSA.Size = New System.Drawing.Size(120, 20)
        Me.txtSA.TabIndex = 13
        Me.txtSA.Text = "0"
        '
        'cmbPremiumYears
        '
        Me.cmbPremiumYears.FormattingEnabled = True
        Me.cmbPremiumYears.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70"})
        Me.cmbPremiumYears.Location = New System.Drawing.Point(119, 323)
        Me.cmbPremiumYears.Name = "cmbPremiumYears"
        Me.cmbPremiumYears.Size = New System.Drawing.Size(74, 21)
        Me.cmbPremiumYears.TabIndex = 14
        Me.cmbPremiumYears.Text = "0"
        '
        'dtpIssue_Date
        '
        Me.dtpIssue_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpIssue_Date.Location = New System.Drawing.Point(119, 294)
        Me.dtpIssue_Date.Name = "dtpIssue_Date"
        Me.dtpIssue_Date.Size = New System.Drawing.Size(85, 20)
        Me.dtpIssue_Date.TabIndex = 15
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(201, 322)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Calculate"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtRSurrender)
        Me.Panel2.Controls.Add(Me.txtRLoan)
        Me.Panel2.Controls.Add(Me.txtRPaidup)
        Me.Panel2.Location = New System.Drawing.Point(15, 385)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(465, 69)
        Me.Panel2.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(305, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Surrender Value"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(178, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Loan Value"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(51, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Paid Up Value"
        '
        'txtRSurrender
        '
        Me.txtRSurrender.Location = New System.Drawing.Point(308, 27)
        Me.txtRSurrender.Name = "txtRSurrender"
        Me.txtRSurrender.Size = New System.Drawing.Size(100, 20)
        Me.txtRSurrender.TabIndex = 2
        Me.txtRSurrender.Text = "0"
        '
        'txtRLoan
        '
        Me.txtRLoan.Location = New System.Drawing.Point(181, 27)
        Me.txtRLoan.Name = "txtRLoan"
        Me.txtRLoan.Size = New System.Drawing.Size(100, 20)
        Me.txtRLoan.TabIndex = 1
        Me.txtRLoan.Text = "0"
        '
        'txtRPaidup
        '
        Me.txtRPaidup.Location = New System.Drawing.Point(54, 27)
        Me.txtRPaidup.Name = "txtRPaidup"
        Me.txtRPaidup.Size = New System.Drawing.Size(100, 20)
        Me.txtRPaidup.TabIndex = 0
        Me.txtRPaidup.Text = "0"
        '
        'txtBonus
        '
        Me.txtBonus.Location = New System.Drawing.Point(371, 208)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(100, 20)
        Me.txtBonus.TabIndex = 18
        Me.txtBonus.Text = "0"
        Me.txtBonus.Visible = False
        '
        'txtSFactors
        '
        Me.txtSFactors.Location = New System.Drawing.Point(371, 260)
        Me.txtSFactors.Name = "txtSFactors"
        Me.txtSFactors.Size = New System.Drawing.Size(100, 20)
        Me.txtSFactors.TabIndex = 19
        Me.txtSFactors.Text = "0"
        Me.txtSFactors.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(371, 189)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Bonus"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(371, 243)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "S.Factors"
        Me.Label12.Visible = False
        '
        'txtMonth
        '
        Me.txtMonth.Location = New System.Drawing.Point(371, 310)
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Size = New System.Drawing.Size(100, 20)
        Me.txtMonth.TabIndex = 22
        Me.txtMonth.Text = "0"
        Me.txtMonth.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(371, 295)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Month"
        Me.Label13.Visible = False
        '
        'frmPaidupLoanSurrenderCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 587)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtMonth)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSFactors)
        Me.Controls.Add(Me.txtBonus)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.dtpIssue_Date)
        Me.Controls.Add(Me.cmbPremiumYears)
        Me.Controls.Add(Me.txtSA)
        Me.Controls.Add(Me.cmbTerm)
        Me.Controls.Add(Me.txtPlan_No)
        Me.Controls.Add(Me.cmbPlan_Name)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPaidupLoanSurrenderCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paidup, Loan and Surrender Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbClient_ID As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbPlan_Name As System.Windows.Forms.ComboBox
    Friend WithEvents txtPlan_No As System.Windows.Forms.TextBox
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents txtSA As System.Windows.Forms.TextBox
    Friend WithEvents cmbPremiumYears As System.Windows.Forms.ComboBox
    Friend WithEvents dtpIssue_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtRSurrender As System.Windows.Forms.TextBox
    Friend WithEvents txtRLoan As System.Windows.Forms.TextBox
    Friend WithEvents txtRPaidup As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBonus As System.Windows.Forms.TextBox
    Friend WithEvents txtSFactors As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMonth As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
