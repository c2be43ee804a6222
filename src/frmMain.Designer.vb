<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PremiumDepositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.FamilyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DoctorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.NomineeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddEditPlanDescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ReportCoverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportFooterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.PremiumSubmissionByAgentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintReportCoverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PresentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.LapsedPolicyRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PremToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceivedPremiumRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DepositedPremiumRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.AgentCommissionRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PartPremiumRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportLICDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineFUPUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewCurrentNAVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SurrenderValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RevivalValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaturityValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemindersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteQuotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.SendSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureEmailAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.LICFormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiplePlanPresentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.dtpDiff = New System.Windows.Forms.DateTimePicker
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.OliveDrab
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(592, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator6, Me.NewToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripSeparator1, Me.PremiumDepositToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripSeparator2, Me.FamilyToolStripMenuItem, Me.DoctorsToolStripMenuItem, Me.ToolStripMenuItem5, Me.NomineeToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem1.Text = "New Plan"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(228, 6)
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.NewToolStripMenuItem.Text = "New Client"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem2.Text = "Prospect Client"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(228, 6)
        '
        'PremiumDepositToolStripMenuItem
        '
        Me.PremiumDepositToolStripMenuItem.Name = "PremiumDepositToolStripMenuItem"
        Me.PremiumDepositToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PremiumDepositToolStripMenuItem.Text = "Receive Premium"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem8.Text = "Daily Collection [Part Premium]"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'FamilyToolStripMenuItem
        '
        Me.FamilyToolStripMenuItem.Name = "FamilyToolStripMenuItem"
        Me.FamilyToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FamilyToolStripMenuItem.Text = "Family Details"
        '
        'DoctorsToolStripMenuItem
        '
        Me.DoctorsToolStripMenuItem.Name = "DoctorsToolStripMenuItem"
        Me.DoctorsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.DoctorsToolStripMenuItem.Text = "Doctor Details"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem5.Text = "Medical History"
        '
        'NomineeToolStripMenuItem
        '
        Me.NomineeToolStripMenuItem.Name = "NomineeToolStripMenuItem"
        Me.NomineeToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.NomineeToolStripMenuItem.Text = "Nominee Details"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(228, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlanToolStripMenuItem1, Me.ClientRecordToolStripMenuItem, Me.AddEditPlanDescriptionToolStripMenuItem, Me.ToolStripSeparator3, Me.ReportCoverToolStripMenuItem, Me.ReportFooterToolStripMenuItem, Me.ToolStripSeparator10, Me.PremiumSubmissionByAgentToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'PlanToolStripMenuItem1
        '
        Me.PlanToolStripMenuItem1.Name = "PlanToolStripMenuItem1"
        Me.PlanToolStripMenuItem1.Size = New System.Drawing.Size(227, 22)
        Me.PlanToolStripMenuItem1.Text = "View/Edit Plans"
        '
        'ClientRecordToolStripMenuItem
        '
        Me.ClientRecordToolStripMenuItem.Name = "ClientRecordToolStripMenuItem"
        Me.ClientRecordToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ClientRecordToolStripMenuItem.Text = "Edit Client Record"
        '
        'AddEditPlanDescriptionToolStripMenuItem
        '
        Me.AddEditPlanDescriptionToolStripMenuItem.Name = "AddEditPlanDescriptionToolStripMenuItem"
        Me.AddEditPlanDescriptionToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.AddEditPlanDescriptionToolStripMenuItem.Text = "Add/Edit Plan Description"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(224, 6)
        '
        'ReportCoverToolStripMenuItem
        '
        Me.ReportCoverToolStripMenuItem.Name = "ReportCoverToolStripMenuItem"
        Me.ReportCoverToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ReportCoverToolStripMenuItem.Text = "Report Cover"
        '
        'ReportFooterToolStripMenuItem
        '
        Me.ReportFooterToolStripMenuItem.Name = "ReportFooterToolStripMenuItem"
        Me.ReportFooterToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ReportFooterToolStripMenuItem.Text = "Report Footer"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(224, 6)
        '
        'PremiumSubmissionByAgentToolStripMenuItem
        '
        Me.PremiumSubmissionByAgentToolStripMenuItem.Name = "PremiumSubmissionByAgentToolStripMenuItem"
        Me.PremiumSubmissionByAgentToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.PremiumSubmissionByAgentToolStripMenuItem.Text = "Premium Submission by Agent"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintReportCoverToolStripMenuItem, Me.PresentationToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolStripMenuItem7, Me.CustomerRegisterToolStripMenuItem, Me.ToolStripSeparator9, Me.LapsedPolicyRegisterToolStripMenuItem, Me.PremToolStripMenuItem, Me.ReceivedPremiumRegisterToolStripMenuItem, Me.DepositedPremiumRegisterToolStripMenuItem, Me.ToolStripSeparator11, Me.AgentCommissionRegisterToolStripMenuItem, Me.PartPremiumRegisterToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.ViewToolStripMenuItem.Text = "View Reports"
        '
        'PrintReportCoverToolStripMenuItem
        '
        Me.PrintReportCoverToolStripMenuItem.Name = "PrintReportCoverToolStripMenuItem"
        Me.PrintReportCoverToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintReportCoverToolStripMenuItem.Text = "Print Report Cover"
        '
        'PresentationToolStripMenuItem
        '
        Me.PresentationToolStripMenuItem.Name = "PresentationToolStripMenuItem"
        Me.PresentationToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PresentationToolStripMenuItem.Text = "Presentation Report"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(216, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItem7.Text = "Doctor Register"
        '
        'CustomerRegisterToolStripMenuItem
        '
        Me.CustomerRegisterToolStripMenuItem.Name = "CustomerRegisterToolStripMenuItem"
        Me.CustomerRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.CustomerRegisterToolStripMenuItem.Text = "Customer Register"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(216, 6)
        '
        'LapsedPolicyRegisterToolStripMenuItem
        '
        Me.LapsedPolicyRegisterToolStripMenuItem.Name = "LapsedPolicyRegisterToolStripMenuItem"
        Me.LapsedPolicyRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.LapsedPolicyRegisterToolStripMenuItem.Text = "Lapsed Policy Register"
        '
        'PremToolStripMenuItem
        '
        Me.PremToolStripMenuItem.Name = "PremToolStripMenuItem"
        Me.PremToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PremToolStripMenuItem.Text = "Due Premium Register"
        '
        'ReceivedPremiumRegisterToolStripMenuItem
        '
        Me.ReceivedPremiumRegisterToolStripMenuItem.Name = "ReceivedPremiumRegisterToolStripMenuItem"
        Me.ReceivedPremiumRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ReceivedPremiumRegisterToolStripMenuItem.Text = "Received Premium Register"
        '
        'DepositedPremiumRegisterToolStripMenuItem
        '
        Me.DepositedPremiumRegisterToolStripMenuItem.Name = "DepositedPremiumRegisterToolStripMenuItem"
        Me.DepositedPremiumRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DepositedPremiumRegisterToolStripMenuItem.Text = "Deposited Premium Register"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(216, 6)
        '
        'AgentCommissionRegisterToolStripMenuItem
        '
        Me.AgentCommissionRegisterToolStripMenuItem.Name = "AgentCommissionRegisterToolStripMenuItem"
        Me.AgentCommissionRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.AgentCommissionRegisterToolStripMenuItem.Text = "Agent Commission Register"
        '
        'PartPremiumRegisterToolStripMenuItem
        '
        Me.PartPremiumRegisterToolStripMenuItem.Name = "PartPremiumRegisterToolStripMenuItem"
        Me.PartPremiumRegisterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PartPremiumRegisterToolStripMenuItem.Text = "Daily Collection Register"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportLICDataToolStripMenuItem, Me.OnlineFUPUpdateToolStripMenuItem, Me.ViewCurrentNAVToolStripMenuItem, Me.ToolStripSeparator17, Me.ChangePasswordToolStripMenuItem, Me.BackupDatabaseToolStripMenuItem, Me.CalculatorsToolStripMenuItem, Me.WindowsCalculatorToolStripMenuItem, Me.RemindersToolStripMenuItem, Me.ToolStripSeparator7, Me.DeleteQuotationToolStripMenuItem, Me.ToolStripSeparator8, Me.SendSMSToolStripMenuItem, Me.SendEmailToolStripMenuItem, Me.ConfigureEmailAccountToolStripMenuItem, Me.ToolStripSeparator16, Me.LICFormsToolStripMenuItem, Me.MultiplePlanPresentationToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ImportLICDataToolStripMenuItem
        '
        Me.ImportLICDataToolStripMenuItem.Name = "ImportLICDataToolStripMenuItem"
        Me.ImportLICDataToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImportLICDataToolStripMenuItem.Text = "Import LIC Data"
        '
        'OnlineFUPUpdateToolStripMenuItem
        '
        Me.OnlineFUPUpdateToolStripMenuItem.Name = "OnlineFUPUpdateToolStripMenuItem"
        Me.OnlineFUPUpdateToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.OnlineFUPUpdateToolStripMenuItem.Text = "Online FUP Update"
        '
        'ViewCurrentNAVToolStripMenuItem
        '
        Me.ViewCurrentNAVToolStripMenuItem.Name = "ViewCurrentNAVToolStripMenuItem"
        Me.ViewCurrentNAVToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ViewCurrentNAVToolStripMenuItem.Text = "View Current NAV"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(205, 6)
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'CalculatorsToolStripMenuItem
        '
        Me.CalculatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SurrenderValueToolStripMenuItem, Me.RevivalValueToolStripMenuItem, Me.MaturityValueToolStripMenuItem})
        Me.CalculatorsToolStripMenuItem.Name = "CalculatorsToolStripMenuItem"
        Me.CalculatorsToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CalculatorsToolStripMenuItem.Text = "Calculators"
        '
        'SurrenderValueToolStripMenuItem
        '
        Me.SurrenderValueToolStripMenuItem.Name = "SurrenderValueToolStripMenuItem"
        Me.SurrenderValueToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SurrenderValueToolStripMenuItem.Text = "Surrender/Loan Calculator"
        '
        'RevivalValueToolStripMenuItem
        '
        Me.RevivalValueToolStripMenuItem.Name = "RevivalValueToolStripMenuItem"
        Me.RevivalValueToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.RevivalValueToolStripMenuItem.Text = "Revival Calulator"
        '
        'MaturityValueToolStripMenuItem
        '
        Me.MaturityValueToolStripMenuItem.Name = "MaturityValueToolStripMenuItem"
        Me.MaturityValueToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.MaturityValueToolStripMenuItem.Text = "Maturity Calculator"
        '
        'WindowsCalculatorToolStripMenuItem
        '
        Me.WindowsCalculatorToolStripMenuItem.Name = "WindowsCalculatorToolStripMenuItem"
        Me.WindowsCalculatorToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.WindowsCalculatorToolStripMenuItem.Text = "Windows Calculator"
        '
        'RemindersToolStripMenuItem
        '
        Me.RemindersToolStripMenuItem.Name = "RemindersToolStripMenuItem"
        Me.RemindersToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.RemindersToolStripMenuItem.Text = "Reminders"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(205, 6)
        '
        'DeleteQuotationToolStripMenuItem
        '
        Me.DeleteQuotationToolStripMenuItem.Name = "DeleteQuotationToolStripMenuItem"
        Me.DeleteQuotationToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DeleteQuotationToolStripMenuItem.Text = "Delete Quotation"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(205, 6)
        '
        'SendSMSToolStripMenuItem
        '
        Me.SendSMSToolStripMenuItem.Name = "SendSMSToolStripMenuItem"
        Me.SendSMSToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SendSMSToolStripMenuItem.Text = "Send SMS"
        '
        'SendEmailToolStripMenuItem
        '
        Me.SendEmailToolStripMenuItem.Name = "SendEmailToolStripMenuItem"
        Me.SendEmailToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SendEmailToolStripMenuItem.Text = "Send Email"
        '
        'ConfigureEmailAccountToolStripMenuItem
        '
        Me.ConfigureEmailAccountToolStripMenuItem.Name = "ConfigureEmailAccountToolStripMenuItem"
        Me.ConfigureEmailAccountToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ConfigureEmailAccountToolStripMenuItem.Text = "Configure Email Account"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(205, 6)
        '
        'LICFormsToolStripMenuItem
        '
        Me.LICFormsToolStripMenuItem.Name = "LICFormsToolStripMenuItem"
        Me.LICFormsToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.LICFormsToolStripMenuItem.Text = "LIC Forms"
        '
        'MultiplePlanPresentationToolStripMenuItem
        '
        Me.MultiplePlanPresentationToolStripMenuItem.Name = "MultiplePlanPresentationToolStripMenuItem"
        Me.MultiplePlanPresentationToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MultiplePlanPresentationToolStripMenuItem.Text = "Multiple Plan Presentation"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem4.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.OliveDrab
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton8, Me.ToolStripButton7, Me.ToolStripButton10, Me.ToolStripSeparator14, Me.ToolStripButton6, Me.ToolStripButton5, Me.ToolStripSeparator15, Me.ToolStripButton4, Me.ToolStripButton13, Me.ToolStripButton3, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator13, Me.ToolStripLabel3, Me.ToolStripLabel1, Me.ToolStripSeparator12, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.ToolTipText = "New Client"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "Client Family"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Client Nominee"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.ToolTipText = "Client Medical History"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Doctors"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "LIC Branches"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Revival Calculator"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.ToolTipText = "Surrender/Loan Calculator"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Premium Deposit"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Calculator"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Report Cover"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.ToolTipText = "Presentation Report"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.ToolTipText = "Report Footer"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(25, 22)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Image = My.Resources.Resources.Calendar
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "Date"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Image = CType(resources.GetObject("ToolStripLabel2.Image"), System.Drawing.Image)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripLabel2.Text = "Clock Initializing"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(480, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(480, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(480, 101)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(480, 127)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(480, 152)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 12
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(480, 178)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(480, 204)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 10
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(480, 228)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 9
        Me.TextBox8.Visible = False
        '
        'dtpDiff
        '
        Me.dtpDiff.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDiff.Location = New System.Drawing.Point(419, 4)
        Me.dtpDiff.Name = "dtpDiff"
        Me.dtpDiff.Size = New System.Drawing.Size(100, 20)
        Me.dtpDiff.TabIndex = 19
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(480, 1)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 21
        Me.TextBox9.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.LICBACK
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(592, 466)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.dtpDiff)
        Me.Controls.Add(Me.TextBox9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Agents 3.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumDepositToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NomineeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FamilyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportFooterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemindersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportCoverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteQuotationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintReportCoverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AgentCommissionRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivedPremiumRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SurrenderValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevivalValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaturityValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LapsedPolicyRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepositedPremiumRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PremiumSubmissionByAgentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddEditPlanDescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartPremiumRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LICFormsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportLICDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigureEmailAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomerRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineFUPUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCurrentNAVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MultiplePlanPresentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDiff As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox

End Class
