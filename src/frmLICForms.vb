''' <summary>
''' Each item under the Forms menu has one Click handler here that shows one PDF in WebBrowser1. The
''' PDF comes from the Forms folder beside the executable. Adding a form needs a menu item in the
''' designer, a handler here and the file shipped in that folder.
''' </summary>
Public Class frmLICForms

    Private Sub IPPECSMandateFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPECSMandateFormToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        ' StartupPath has no trailing backslash, so the leading one in "\Forms\" is needed. With
        ' the program in C:\App this opens C:\App\Forms\revised_IPP-ECS-070909.pdf. The file name
        ' must match the shipped file exactly.
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "revised_IPP-ECS-070909.pdf")
    End Sub

    Private Sub IPPLetterOfIndemnityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPLetterOfIndemnityToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "Letter of Indemnity.pdf")
    End Sub

    Private Sub IPPNEFTMANDATEFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPNEFTMANDATEFORMToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "NEFT-Mandate-Form-IPP.pdf")
    End Sub

    Private Sub NewecsmandateformToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewecsmandateformToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "New_ecs+mandate_form.pdf")
    End Sub

    Private Sub FormNo300BNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo300BNToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "300(bn).pdf")
    End Sub

    Private Sub FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        ' The claimant's statement opens 3783(ab).pdf, while the claim form A handler below opens
        ' 3783.pdf. Keep the two apart when renaming files.
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "3783(ab).pdf")
    End Sub

    Private Sub FormNo3783CLAIMFORMAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3783CLAIMFORMAToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "3783.pdf")
    End Sub

    Private Sub FormNo5180MDOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo5180MDOToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "5180.pdf")
    End Sub

    Private Sub ApplicationFormForAnnuityCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationFormForAnnuityCardToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        ' Page 1 and page 2 of the annuity card application are separate files with separate menu
        ' items.
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "Annuity Card Page 1.pdf")
    End Sub

    Private Sub ApplicationFormForAnnuityCardPage2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationFormForAnnuityCardPage2ToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "Annuity Card Page 2.pdf")
    End Sub

    Private Sub RevivalOfLapsedPolicyForm680ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm680ToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "FNO-680.pdf")
    End Sub

    ''' <summary>
    ''' The member name says Form 680, but this item's text and file are for Form 700. Form 680 is
    ''' opened by the item above.
    ''' </summary>
    Private Sub RevivalOfLapsedPolicyForm680ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm680ToolStripMenuItem1.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "FNO-700.pdf")
    End Sub

    Private Sub RevivalOfLapsedPolicyForm720ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm720ToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "FNO-720.pdf")
    End Sub

    Private Sub FormNo3825ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3825ToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "form_no_3825.pdf")
    End Sub

    Private Sub ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "jeevan_akshay_163.pdf")
    End Sub

    Private Sub CertificateOfExistenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CertificateOfExistenceToolStripMenuItem.Click
        Dim startpath As String = Application.StartupPath
        Me.WebBrowser1.Navigate(startpath + "\Forms\" & "Revised_EC.pdf")
    End Sub
End Class
