''' <summary>
''' Displays one of a fixed set of PDF forms inside the embedded WebBrowser1 control, chosen from a
''' menu. Each menu item's Click handler builds a path by appending a fixed file name under a Forms
''' folder to Application.StartupPath, then passes that path to Navigate. The handlers share no
''' state beyond the browser control, so they can run in any order, and each click simply replaces
''' whatever document is showing. The PDF files must sit in a Forms subfolder beside the executable
''' for them to load.
''' </summary>
Public Class frmLICForms

    Private Sub IPPECSMandateFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPECSMandateFormToolStripMenuItem.Click
        ' Application.StartupPath has no trailing separator, so the leading backslash in the
        ' literal supplies it. For example, a startup folder of C:\App gives
        ' C:\App\Forms\revised_IPP-ECS-070909.pdf.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\revised_IPP-ECS-070909.pdf")
    End Sub

    Private Sub IPPLetterOfIndemnityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPLetterOfIndemnityToolStripMenuItem.Click
        ' The spaces in this file name are kept as written, and Navigate receives the whole path
        ' as one string with no quoting, so the literal must match the name on disk exactly.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\Letter of Indemnity.pdf")
    End Sub

    Private Sub IPPNEFTMANDATEFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPPNEFTMANDATEFORMToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\NEFT-Mandate-Form-IPP.pdf")
    End Sub

    Private Sub NewecsmandateformToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewecsmandateformToolStripMenuItem.Click
        ' The plus sign is part of the file name on disk, so renaming the file means changing this
        ' literal to match character for character.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\New_ecs+mandate_form.pdf")
    End Sub

    Private Sub FormNo300BNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo300BNToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\300(bn).pdf")
    End Sub

    Private Sub FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3783CLAIMANTSSTATEMENTToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\3783(ab).pdf")
    End Sub

    Private Sub FormNo3783CLAIMFORMAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3783CLAIMFORMAToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\3783.pdf")
    End Sub

    Private Sub FormNo5180MDOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo5180MDOToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\5180.pdf")
    End Sub

    Private Sub ApplicationFormForAnnuityCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationFormForAnnuityCardToolStripMenuItem.Click
        ' Each annuity card page is a separate file with its own menu item, and the next handler
        ' opens page 2.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\Annuity Card Page 1.pdf")
    End Sub

    Private Sub ApplicationFormForAnnuityCardPage2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationFormForAnnuityCardPage2ToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\Annuity Card Page 2.pdf")
    End Sub

    Private Sub RevivalOfLapsedPolicyForm680ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm680ToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\FNO-680.pdf")
    End Sub

    Private Sub RevivalOfLapsedPolicyForm680ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm680ToolStripMenuItem1.Click
        ' The menu item's name mentions 680, but this second item opens FNO-700.pdf, so the two
        ' revival entries show different forms.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\FNO-700.pdf")
    End Sub

    Private Sub RevivalOfLapsedPolicyForm720ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalOfLapsedPolicyForm720ToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\FNO-720.pdf")
    End Sub

    Private Sub FormNo3825ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormNo3825ToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\form_no_3825.pdf")
    End Sub

    Private Sub ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProposalFormForLICsJeevanAkshayIITableNo163ToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\jeevan_akshay_163.pdf")
    End Sub

    Private Sub CertificateOfExistenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CertificateOfExistenceToolStripMenuItem.Click
        ' Like the other handlers, this click replaces the page currently shown in WebBrowser1
        ' rather than opening another window.
        Me.WebBrowser1.Navigate(Application.StartupPath & "\Forms\Revised_EC.pdf")
    End Sub
End Class
