<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPremiumSubmission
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPremiumSubmission))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbSlectPolicy = New System.Windows.Forms.ComboBox
        Me.txtAgent_Code = New System.Windows.Forms.TextBox
        Me.txtPremium_Amount = New System.Windows.Forms.TextBox
        Me.cmbMode = New System.Windows.Forms.ComboBox
        Me.txtTerm = New System.Windows.Forms.TextBox
        Me.txtPlan_No = New System.Windows.Forms.TextBox
        Me.dtpIssue_Date = New System.Windows.Forms.DateTimePicker
        Me.txtClient_Name = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtpSubDate = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbPaymenType = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCDNo = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(356, 50)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(80, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Policy No:"
        '
        'cmbSlectPolicy
        '
        Me.cmbSlectPolicy.FormattingEnabled = True
        Me.cmbSlectPolicy.Location = New System.Drawing.Point(141, 66)
        Me.cmbSlectPolicy.Name = "cmbSlectPolicy"
        Me.cmbSlectPolicy.Size = New System.Drawing.Size(121, 21)
        Me.cmbSlectPolicy.TabIndex = 2
        '
        'txtAgent_Code
        '
        Me.txtAgent_Code.Location = New System.Drawing.Point(141, 224)
        Me.txtAgent_Code.Name = "txtAgent_Code"
        Me.txtAgent_Code.Size = New System.Drawing.Size(100, 20)
        Me.txtAgent_Code.TabIndex = 34
        '
        'txtPremium_Amount
        '
        Me.txtPremium_Amount.Location = New System.Drawing.Point(141, 198)
        Me.txtPremium_Amount.Name = "txtPremium_Amount"
        Me.txtPremium_Amount.Size = New System.Drawing.Size(100, 20)
        Me.txtPremium_Amount.TabIndex = 33
        '
        'cmbMode
        '
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Items.AddRange(New Object() {"SSS", "Monthly", "Quarterly", "Half-Yearly", "Yearly"})
        Me.cmbMode.Location = New System.Drawing.Point(141, 171)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.Size = New System.Drawing.Size(121, 21)
        Me.cmbMode.TabIndex = 32
        '
        'txtTerm
        '
        Me.txtTerm.Location = New System.Drawing.Point(242, 145)
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Size = New System.Drawing.Size(43, 20)
        Me.txtTerm.TabIndex = 31
        '
        'txtPlan_No
        '
        Me.txtPlan_No.Location = New System.Drawing.Point(141, 145)
        Me.txtPlan_No.Name = "txtPlan_No"
        Me.txtPlan_No.Size = New System.Drawing.Size(53, 20)
        Me.txtPlan_No.TabIndex = 30
        '
        'dtpIssue_Date
        '
        Me.dtpIssue_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpIssue_Date.Location = New System.Drawing.Point(141, 119)
        Me.dtpIssue_Date.Name = "dtpIssue_Date"
        Me.dtpIssue_Date.Size = New System.Drawing.Size(100, 20)
        Me.dtpIssue_Date.TabIndex = 29
        '
        'txtClient_Name
        '
        Me.txtClient_Name.Location = New System.Drawing.Point(141, 93)
        Me.txtClient_Name.Name = "txtClient_Name"
        Me.txtClient_Name.Size = New System.Drawing.Size(168, 20)
        Me.txtClient_Name.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(70, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Agent Code:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(47, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Premium Amount:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(99, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Mode:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(202, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Term:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(88, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Plan No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Issue Date:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(69, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Client Name:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 254)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Submitted On:"
        '
        'dtpSubDate
        '
        Me.dtpSubDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSubDate.Location = New System.Drawing.Point(141, 251)
        Me.dtpSubDate.Name = "dtpSubDate"
        Me.dtpSubDate.Size = New System.Drawing.Size(100, 20)
        Me.dtpSubDate.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(105, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(187, 340)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(268, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 39
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(59, 281)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Payment Type:"
        '
        'cmbPaymenType
        '
        Me.cmbPaymenType.FormattingEnabled = True
        Me.cmbPaymenType.Items.AddRange(New Object() {"Cash", "Cheque", "Draft"})
        Me.cmbPaymenType.Location = New System.Drawing.Point(141, 278)
        Me.cmbPaymenType.Name = "cmbPaymenType"
        Me.cmbPaymenType.Size = New System.Drawing.Size(100, 21)
        Me.cmbPaymenType.TabIndex = 41
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(45, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Cheque/Draft No:"
        '
        'txtCDNo
        '
        Me.txtCDNo.Location = New System.Drawing.Point(141, 306)
        Me.txtCDNo.Name = "txtCDNo"
        Me.txtCDNo.Size = New System.Drawing.Size(100, 20)
        Me.txtCDNo.TabIndex = 43
        '
        'frmPremiumSubmission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 375)
        Me.Controls.Add(Me.txtCDNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbPaymenType)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dtpSubDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAgent_Code)
        Me.Controls.Add(Me.txtPremium_Amount)
        Me.Controls.Add(Me.cmbMode)
        Me.Controls.Add(Me.txtTerm)
        Me.Controls.Add(Me.txtPlan_No)
        Me.Controls.Add(Me.dtpIssue_Date)
        Me.Controls.Add(Me.txtClient_Name)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbSlectPolicy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPremiumSubmission"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Premium Submission"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSlectPolicy As System.Windows.Forms.ComboBox
    Friend WithEvents txtAgent_Code As System.Windows.Forms.TextBox
    Friend WithEvents txtPremium_Amount As System.Windows.Forms.TextBox
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtTerm As System.Windows.Forms.TextBox
    Friend WithEvents txtPlan_No As System.Windows.Forms.TextBox
    Friend WithEvents dtpIssue_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtClient_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpSubDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbPaymenType As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCDNo As System.Windows.Forms.TextBox
End Class
