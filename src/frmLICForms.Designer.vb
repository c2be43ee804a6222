<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLICForms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLICForms))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CertificateOfExistenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPPECSMandateFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPPLetterOfIndemnityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPPNEFTMANDATEFORMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewecsmandateformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormNo300BNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormNo3783CLAIMFORMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormNo5180MDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationFormForAnnuityCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationFormForAnnuityCardPage2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevivalOfLapsedPolicyForm720ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormNo3825ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FormsToolStripMenuItem
        '
        Me.FormsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CertificateOfExistenceToolStripMenuItem, Me.IPPECSMandateFormToolStripMenuItem, Me.IPPLetterOfIndemnityToolStripMenuItem, Me.IPPNEFTMANDATEFORMToolStripMenuItem, Me.NewecsmandateformToolStripMenuItem, Me.ToolStripSeparator1, Me.FormNo300BNToolStripMenuItem, Me.FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem, Me.FormNo3783CLAIMFORMAToolStripMenuItem, Me.FormNo5180MDOToolStripMenuItem, Me.ApplicationFormForAnnuityCardToolStripMenuItem, Me.ApplicationFormForAnnuityCardPage2ToolStripMenuItem, Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem, Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem1, Me.RevivalOfLapsedPolicyForm720ToolStripMenuItem, Me.FormNo3825ToolStripMenuItem, Me.ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem})
        Me.FormsToolStripMenuItem.Name = "FormsToolStripMenuItem"
        Me.FormsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.FormsToolStripMenuItem.Text = "Forms"
        '
        'CertificateOfExistenceToolStripMenuItem
        '
        Me.CertificateOfExistenceToolStripMenuItem.Name = "CertificateOfExistenceToolStripMenuItem"
        Me.CertificateOfExistenceToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.CertificateOfExistenceToolStripMenuItem.Text = "Certificate of Existence"
        '
        'IPPECSMandateFormToolStripMenuItem
        '
        Me.IPPECSMandateFormToolStripMenuItem.Name = "IPPECSMandateFormToolStripMenuItem"
        Me.IPPECSMandateFormToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.IPPECSMandateFormToolStripMenuItem.Text = "IPP-ECS Mandate Form"
        '
        'IPPLetterOfIndemnityToolStripMenuItem
        '
        Me.IPPLetterOfIndemnityToolStripMenuItem.Name = "IPPLetterOfIndemnityToolStripMenuItem"
        Me.IPPLetterOfIndemnityToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.IPPLetterOfIndemnityToolStripMenuItem.Text = "IPP-Letter of Indemnity"
        '
        'IPPNEFTMANDATEFORMToolStripMenuItem
        '
        Me.IPPNEFTMANDATEFORMToolStripMenuItem.Name = "IPPNEFTMANDATEFORMToolStripMenuItem"
        Me.IPPNEFTMANDATEFORMToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.IPPNEFTMANDATEFORMToolStripMenuItem.Text = "IPP-NEFT MANDATE FORM"
        '
        'NewecsmandateformToolStripMenuItem
        '
        Me.NewecsmandateformToolStripMenuItem.Name = "NewecsmandateformToolStripMenuItem"
        Me.NewecsmandateformToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.NewecsmandateformToolStripMenuItem.Text = "New ecs+mandate Form"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(365, 6)
        '
        'FormNo300BNToolStripMenuItem
        '
        Me.FormNo300BNToolStripMenuItem.Name = "FormNo300BNToolStripMenuItem"
        Me.FormNo300BNToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.FormNo300BNToolStripMenuItem.Text = "Form No 300(BN)"
        '
        'FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem
        '
        Me.FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem.Name = "FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem"
        Me.FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem.Text = "Form No 3783 [CLAIMANT’S STATEMENT]"
        '
        'FormNo3783CLAIMFORMAToolStripMenuItem
        '
        Me.FormNo3783CLAIMFORMAToolStripMenuItem.Name = "FormNo3783CLAIMFORMAToolStripMenuItem"
        Me.FormNo3783CLAIMFORMAToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.FormNo3783CLAIMFORMAToolStripMenuItem.Text = "Form No 3783 [CLAIM FORM ‘A’]"
        '
        'FormNo5180MDOToolStripMenuItem
        '
        Me.FormNo5180MDOToolStripMenuItem.Name = "FormNo5180MDOToolStripMenuItem"
        Me.FormNo5180MDOToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.FormNo5180MDOToolStripMenuItem.Text = "Form No. 5180 (M.D.O)"
        '
        'ApplicationFormForAnnuityCardToolStripMenuItem
        '
        Me.ApplicationFormForAnnuityCardToolStripMenuItem.Name = "ApplicationFormForAnnuityCardToolStripMenuItem"
        Me.ApplicationFormForAnnuityCardToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.ApplicationFormForAnnuityCardToolStripMenuItem.Text = "Application Form for Annuity Card [Page-1]"
        '
        'ApplicationFormForAnnuityCardPage2ToolStripMenuItem
        '
        Me.ApplicationFormForAnnuityCardPage2ToolStripMenuItem.Name = "ApplicationFormForAnnuityCardPage2ToolStripMenuItem"
        Me.ApplicationFormForAnnuityCardPage2ToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.ApplicationFormForAnnuityCardPage2ToolStripMenuItem.Text = "Application Form for Annuity Card [Page-2]"
        '
        'RevivalOfLapsedPolicyForm680ToolStripMenuItem
        '
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem.Name = "RevivalOfLapsedPolicyForm680ToolStripMenuItem"
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem.Text = "Revival of Lapsed Policy (Form 680)"
        '
        'RevivalOfLapsedPolicyForm680ToolStripMenuItem1
        '
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem1.Name = "RevivalOfLapsedPolicyForm680ToolStripMenuItem1"
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem1.Size = New System.Drawing.Size(368, 22)
        Me.RevivalOfLapsedPolicyForm680ToolStripMenuItem1.Text = "Revival of Lapsed Policy (Form 700)"
        '
        'RevivalOfLapsedPolicyForm720ToolStripMenuItem
        '
        Me.RevivalOfLapsedPolicyForm720ToolStripMenuItem.Name = "RevivalOfLapsedPolicyForm720ToolStripMenuItem"
        Me.RevivalOfLapsedPolicyForm720ToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.RevivalOfLapsedPolicyForm720ToolStripMenuItem.Text = "Revival of Lapsed Policy (Form 720)"
        '
        'FormNo3825ToolStripMenuItem
        '
        Me.FormNo3825ToolStripMenuItem.Name = "FormNo3825ToolStripMenuItem"
        Me.FormNo3825ToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.FormNo3825ToolStripMenuItem.Text = "Form No 3825"
        '
        'ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem
        '
        Me.ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem.Name = "ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem"
        Me.ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem.Size = New System.Drawing.Size(368, 22)
        Me.ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem.Text = "Proposal form for LIC’s Jeevan Akshay – II (Table No. 163)"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(792, 549)
        Me.WebBrowser1.TabIndex = 1
        '
        'frmLICForms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmLICForms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LIC Forms"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FormsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CertificateOfExistenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPPECSMandateFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPPLetterOfIndemnityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPPNEFTMANDATEFORMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewecsmandateformToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FormNo300BNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormNo3783CLAIMFORMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormNo5180MDOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicationFormForAnnuityCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicationFormForAnnuityCardPage2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevivalOfLapsedPolicyForm680ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevivalOfLapsedPolicyForm680ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevivalOfLapsedPolicyForm720ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormNo3825ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
