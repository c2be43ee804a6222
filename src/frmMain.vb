Imports System.IO, Microsoft.Win32, System.Security.AccessControl
Imports System.Data.OleDb 'import statement for database connectivity
Imports System.Text, System.Security.Cryptography


''' <summary>
''' Main MDI window of the program: its menu items and toolbar buttons open the other forms as child
''' windows. On load it runs a date and registration-code check that either shows the reminders
''' form, shows the register form, or ends the program. Several connection/command pairs are kept as
''' fields so that each database routine has its own.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' cmd13 and objcon13 are used only by checkDateFile.
    ''' </summary>
    Dim cmd13 As New OleDbCommand 'ole db object
    Dim objcon13 As New ClassCon 'database connection class object
    ''' <summary>
    ''' cmd12 is paired with objcon11 in LoadCodes, cmd11 with objcon12 in Timer1_Tick, and
    ''' cmd/objcon belong to insertDate; the numbers in the names do not line up.
    ''' </summary>
    Dim cmd12 As New OleDbCommand 'ole db object
    Dim objcon12 As New ClassCon 'database connection class object
    Dim cmd11 As New OleDbCommand 'ole db object
    Dim objcon11 As New ClassCon 'database connection class object
    Dim cmd As New OleDbCommand 'ole db object
    Dim objcon As New ClassCon 'database connection class object
    ''' <summary>
    ''' Shared between LoadCodes and Timer1_Tick. Each of them closes it before returning normally.
    ''' </summary>
    Dim dr As OleDbDataReader
    Dim dr13 As OleDbDataReader
    Dim sSql As String
    ''' <summary>
    ''' In the shown code this player is only stopped, never started.
    ''' </summary>
    Dim objPlayer As New System.Media.SoundPlayer
    ''' <summary>
    ''' Runs only when checkDateFile finds the insta table empty, so the first launch stores today's
    ''' date as the reference point for CheckDateDifference.
    ''' </summary>
    Private Sub insertDate()
        'this function is used to insert date/time into the system when this software get installed
        Dim xxx As String
        Try
            ' The short date string goes through the textbox and is encoded from there.
            ' checkDateFile later decodes it back to this same text.
            TextBox9.Text = DateTime.Now.ToShortDateString
            If objcon.con.State = ConnectionState.Closed Then
                ' Uses objcon, not objcon13, because checkDateFile still holds an open reader on
                ' objcon13 when it calls this method.
                objcon.con.Open()
            End If
            xxx = cryption(TextBox9.Text)
            ' The single positional ? receives the parameter by order; OleDb ignores the "@date"
            ' name.
            cmd = New OleDbCommand("INSERT INTO insta VALUES(?)", objcon.con)
            cmd.Parameters.AddWithValue("@date", xxx)
            cmd.ExecuteNonQuery()
            objcon.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reversible character encoding. Each character code below 128 gets 128 added and each above
    ''' 128 gets 128 subtracted, so applying the function twice returns the input; for example "/"
    ''' (47) becomes 175 and then 47 again. The same routine both encodes the install date in
    ''' insertDate and decodes it in checkDateFile.
    ''' </summary>
    Public Function cryption(ByVal text As String)
        Dim b As String
        Dim i As Integer
        ' Asc and Chr work through the system ANSI code page, so the encoded text depends on that
        ' code page matching between storing and reading.
        For i = 1 To Len(text)
            If Asc(Mid(text, i, 1)) < 128 Then
                b = Asc(Mid(text, i, 1)) + 128
            ElseIf Asc(Mid(text, i, 1)) > 128 Then
                b = Asc(Mid(text, i, 1)) - 128
            End If
            ' Mid as a statement overwrites the character in place in the local copy of text; the
            ' caller's string is not changed.
            Mid(text, i, 1) = Chr(b)
        Next
        Return text
    End Function
    ''' <summary>
    ''' Loads the stored install date into dtpDiff, or creates it on first run. It must run before
    ''' CheckDateDifference, which reads dtpDiff.Text.
    ''' </summary>
    Private Sub checkDateFile()
        Dim KeyName As String
        Try
            If objcon13.con.State = ConnectionState.Closed Then
                objcon13.con.Open()
            End If
            cmd13 = New OleDbCommand("select * from insta", objcon13.con)
            dr13 = cmd13.ExecuteReader
            ' An empty table means first run: today's date is written, and dtpDiff keeps whatever
            ' value it already had.
            If dr13.HasRows = False Then
                insertDate()
                dr13.Close()
            Else
                ' Only the first row is read; any further rows in insta are ignored.
                If dr13.Read Then
                    If IsDBNull(dr13.Item("date")) Then
                        ' A NULL date is treated as installed today, which puts the difference at
                        ' zero days.
                        dtpDiff.Text = Today()
                    Else
                        ' Decoding with the same function recovers the original short date string.
                        KeyName = cryption(dr13.Item("date"))
                        dtpDiff.Text = KeyName
                    End If
                End If
            End If
            dr13.Close()
            objcon13.con.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Computes how many whole days have passed since the stored date, then picks a form. A
    ''' negative count ends the program. Zero to two days shows reminders. Each later band needs
    ''' more Code/Compare pairs from LoadCodes; a pair counts as valid when ComparerN equals
    ''' EncryptText(CodeN). The register form is shown when the band's pairs fail.
    ''' </summary>
    Private Sub CheckDateDifference()
        Dim DateFirstest As DateTime
        Dim DateSecondest As DateTime
        Dim tspTimeSpan As New TimeSpan
        ' Building both sides from short date strings drops the time of day, so the span is a
        ' whole number of days. For example, a date stored ten days ago gives 10.
        DateFirstest = (DateTime.Now.ToShortDateString)
        ' dtpDiff.Text was filled by checkDateFile during frmMain_Load.
        DateSecondest = dtpDiff.Text
        tspTimeSpan = DateFirstest.Subtract(DateSecondest)
        ' TotalDays.ToString is converted back to a number in each of these comparisons. A
        ' negative value means the clock is earlier than the stored date.
        If tspTimeSpan.TotalDays.ToString < 0 Then
            MsgBox("Critical error!", vbCritical, "error")
            ' End follows Application.Exit so the process stops at once, and the rest of
            ' frmMain_Load does not run.
            Application.Exit()
            End
        Else
            ' Counts of 0, 1 or 2 days show the reminders form with no code checks.
            If tspTimeSpan.TotalDays.ToString >= 0 And tspTimeSpan.TotalDays.ToString <= 2 Then
                frmReminders.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 2 And tspTimeSpan.TotalDays.ToString < 90 And TextBox2.Text <> EncryptText(TextBox1.Text) Then

                ' From 3 to 89 days only the first pair is checked.
                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 90 And tspTimeSpan.TotalDays.ToString < 180 And TextBox2.Text <> EncryptText(TextBox1.Text) And TextBox4.Text <> EncryptText(TextBox3.Text) Then

                ' In the 91–179 band the conditions are joined with And, so frmRegister opens only
                ' when both the first and second pairs fail. If either pair matches, control
                ' reaches the final Else.
                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 180 And tspTimeSpan.TotalDays.ToString < 270 And TextBox2.Text <> EncryptText(TextBox1.Text) And TextBox4.Text <> EncryptText(TextBox3.Text) And TextBox6.Text <> EncryptText(TextBox5.Text) Then

                ' The 181–269 band needs all three pairs to fail before frmRegister opens.
                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 270 And tspTimeSpan.TotalDays.ToString <= 360 And TextBox2.Text <> EncryptText(TextBox1.Text) And TextBox4.Text <> EncryptText(TextBox3.Text) And TextBox6.Text <> EncryptText(TextBox5.Text) And TextBox8.Text <> EncryptText(TextBox7.Text) Then

                ' The 271–360 band needs all four pairs to fail. Exactly 90, 180 or 270 days match
                ' none of these bands and fall through to frmReminders.
                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 360 And TextBox2.Text <> EncryptText(TextBox1.Text) Then

                ' Past 360 days each pair is tested in its own branch, so any single failing pair
                ' is enough to open frmRegister.
                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 360 And TextBox4.Text <> EncryptText(TextBox3.Text) Then

                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 360 And TextBox6.Text <> EncryptText(TextBox5.Text) Then

                frmRegister.Show()
            ElseIf tspTimeSpan.TotalDays.ToString > 360 And TextBox8.Text <> EncryptText(TextBox7.Text) Then

                frmRegister.Show()
            Else
                ' Reached when no band above demanded registration.
                frmReminders.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the first row of Mosey into TextBox1–TextBox8 as Code1/Compare1 through
    ''' Code4/Compare4 pairs, which CheckDateDifference then compares. NULL columns become "No
    ''' Record". With no rows, the method returns early and the boxes keep their previous contents.
    ''' </summary>
    Private Sub LoadCodes()

        Try
            If objcon11.con.State = ConnectionState.Closed Then
                objcon11.con.Open()
            End If
            cmd12 = New OleDbCommand("select * from Mosey", objcon11.con)
            dr = cmd12.ExecuteReader
            If dr.HasRows = False Then Exit Sub
            If dr.Read Then
                If IsDBNull(dr.Item("Code1")) Then
                    TextBox1.Text = "No Record"
                Else
                    TextBox1.Text = dr.Item("Code1")
                End If
                If IsDBNull(dr.Item("Compare1")) Then
                    TextBox2.Text = "No Record"
                Else
                    TextBox2.Text = dr.Item("Compare1")
                End If
                If IsDBNull(dr.Item("Code2")) Then
                    TextBox3.Text = "No Record"
                Else
                    TextBox3.Text = dr.Item("Code2")
                End If
                If IsDBNull(dr.Item("Compare2")) Then
                    TextBox4.Text = "No Record"
                Else
                    TextBox4.Text = dr.Item("Compare2")
                End If
                If IsDBNull(dr.Item("Code3")) Then
                    TextBox5.Text = "No Record"
                Else
                    TextBox5.Text = dr.Item("Code3")
                End If
                If IsDBNull(dr.Item("Compare3")) Then
                    TextBox6.Text = "No Record"
                Else
                    TextBox6.Text = dr.Item("Compare3")
                End If
                If IsDBNull(dr.Item("Code4")) Then
                    TextBox7.Text = "No Record"
                Else
                    TextBox7.Text = dr.Item("Code4")
                End If
                If IsDBNull(dr.Item("Compare4")) Then
                    TextBox8.Text = "No Record"
                Else
                    TextBox8.Text = dr.Item("Compare4")
                End If
            End If
            dr.Close()
            objcon11.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Produces the value a Compare column must equal for its Code column, using one fixed key for
    ''' every call.
    ''' </summary>
    Public Shared Function EncryptText(ByVal strText As String) As String
        Return Encrypt(strText, "ENCRYPTION_KEY_PLACEHOLDER")
    End Function
    ''' <summary>
    ''' DES encryption with a fixed key and IV. Because both are fixed, the same input always yields
    ''' the same output, which is what lets CheckDateDifference compare results directly with stored
    ''' strings.
    ''' </summary>
    Private Shared Function Encrypt(ByVal strText As String, ByVal strEncrKey As String) As String
        Dim byKey() As Byte = {}
        Dim IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        ' DES needs an 8-byte key, so only the first 8 characters of the key string are used. A
        ' key string shorter than 8 characters makes Substring throw.
        byKey = System.Text.Encoding.UTF8.GetBytes(strEncrKey.ToString().Substring(0, 8))
        Dim des As New DESCryptoServiceProvider()
        ' The default padding rounds the input up to whole 8-byte blocks. A 5-byte code becomes 8
        ' bytes (12 Base64 characters), and an exactly 8-byte code becomes 16 bytes (24
        ' characters).
        Dim inputByteArray() As Byte = Encoding.UTF8.GetBytes(strText)
        Dim ms As New System.IO.MemoryStream()
        Dim cs As New CryptoStream(ms, des.CreateEncryptor(byKey, IV), CryptoStreamMode.Write)
        cs.Write(inputByteArray, 0, inputByteArray.Length)
        cs.FlushFinalBlock()
        ' Uppercasing changes the Base64 text, so the result is only good for comparison against
        ' stored values in the same uppercase form.
        Return Convert.ToBase64String(ms.ToArray()).ToUpper
    End Function
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Each handler of this kind makes a form's default instance a child of this window and
        ' shows it. A second click reuses the same instance rather than creating a new one.
        frmNewPlan.MdiParent = Me
        frmNewPlan.Show()
    End Sub
    ''' <summary>
    ''' Closing the main window ends the whole program, including every open child form.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit raises FormClosing again with this reason, so returning here keeps the
        ' handler from calling Exit a second time.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        Application.Exit()
        End
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        frmNewClient.MdiParent = Me
        frmNewClient.Show()
    End Sub

    Private Sub PremiumDepositToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PremiumDepositToolStripMenuItem.Click
        frmDeposits.MdiParent = Me
        frmDeposits.Show()
    End Sub

    ''' <summary>
    ''' The order matters. checkDateFile fills dtpDiff and LoadCodes fills the code boxes before
    ''' CheckDateDifference reads both. ToolStripLabel1 is set once here and is later used as the
    ''' date in Timer1_Tick.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ToolStripLabel1.Text = DateTime.Now.ToShortDateString
        checkDateFile()
        LoadCodes()
        CheckDateDifference()
    End Sub

    Private Sub NewBranchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmBranch.MdiParent = Me
        frmBranch.Show()
    End Sub

    Private Sub ClientRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientRecordToolStripMenuItem.Click
        frmEditClients.MdiParent = Me
        frmEditClients.Show()
    End Sub

    Private Sub ReportFooterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportFooterToolStripMenuItem.Click
        frmReportFooter.MdiParent = Me
        frmReportFooter.Show()
    End Sub

    Private Sub PlanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanToolStripMenuItem1.Click
        frmEditPlans.MdiParent = Me
        frmEditPlans.Show()
    End Sub

    Private Sub PremToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PremToolStripMenuItem.Click
        rptDuePremium.MdiParent = Me
        rptDuePremium.Show()
    End Sub

    Private Sub PresentationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentationToolStripMenuItem.Click
        frmQuotation.MdiParent = Me
        frmQuotation.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        frmPresentation.MdiParent = Me
        frmPresentation.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
        End
    End Sub

    Private Sub WindowsCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsCalculatorToolStripMenuItem.Click
        ' Shell starts the calculator minimized with focus and returns without waiting for it.
        Call Shell("calc.exe", vbMinimizedFocus)
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        frmPassword.MdiParent = Me
        frmPassword.Show()
    End Sub

    Private Sub DeleteQuotationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteQuotationToolStripMenuItem.Click
        frmDeleteQuotation.MdiParent = Me
        frmDeleteQuotation.Show()
    End Sub

    Private Sub ReportCoverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportCoverToolStripMenuItem.Click
        frmCoverImages.MdiParent = Me
        frmCoverImages.Show()
    End Sub

    Private Sub PrintReportCoverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReportCoverToolStripMenuItem.Click
        frmCoverPage.MdiParent = Me
        frmCoverPage.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbouto.MdiParent = Me
        frmAbouto.Show()
    End Sub

    Private Sub AgentCommissionRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgentCommissionRegisterToolStripMenuItem.Click
        frmAgentCommReport.MdiParent = Me
        frmAgentCommReport.Show()
    End Sub

    Private Sub FamilyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FamilyToolStripMenuItem.Click
        frmClientFamily.MdiParent = Me
        frmClientFamily.Show()
    End Sub

    Private Sub ReceivedPremiumRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceivedPremiumRegisterToolStripMenuItem.Click
        frmReceivedPremiumRegister.MdiParent = Me
        frmReceivedPremiumRegister.Show()
    End Sub

    Private Sub RevivalValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevivalValueToolStripMenuItem.Click
        frmRevivalCalculator.MdiParent = Me
        frmRevivalCalculator.Show()
    End Sub

    Private Sub LapsedPolicyRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LapsedPolicyRegisterToolStripMenuItem.Click
        frmLapsedPolicyRegister.MdiParent = Me
        frmLapsedPolicyRegister.Show()
    End Sub

    Private Sub NomineeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NomineeToolStripMenuItem.Click
        frmClientNominee.MdiParent = Me
        frmClientNominee.Show()
    End Sub

    Private Sub DoctorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorsToolStripMenuItem.Click
        frmDoctors.MdiParent = Me
        frmDoctors.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        frmMedicalHistory.MdiParent = Me
        frmMedicalHistory.Show()
    End Sub

    Private Sub SurrenderValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurrenderValueToolStripMenuItem.Click
        frmPaidupLoanSurrenderCalculator.MdiParent = Me
        frmPaidupLoanSurrenderCalculator.Show()
    End Sub

    Private Sub PremiumSubmissionByAgentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PremiumSubmissionByAgentToolStripMenuItem.Click
        frmPremiumSubmission.MdiParent = Me
        frmPremiumSubmission.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        frmDoctorRegister.MdiParent = Me
        frmDoctorRegister.Show()
    End Sub

    Private Sub ClientListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmClientRegister.MdiParent = Me
        frmClientRegister.Show()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmBranchRegister.MdiParent = Me
        frmBranchRegister.Show()
    End Sub

    Private Sub DepositedPremiumRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositedPremiumRegisterToolStripMenuItem.Click
        frmPremiumSubmissionRegister.MdiParent = Me
        frmPremiumSubmissionRegister.Show()
    End Sub

    Private Sub RemindersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemindersToolStripMenuItem.Click
        frmReminders.MdiParent = Me
        frmReminders.Show()
    End Sub

    ''' <summary>
    ''' The toolbar buttons repeat menu actions and open the same default form instances as the
    ''' matching menu items.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        frmNewClient.MdiParent = Me
        frmNewClient.Show()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        frmClientFamily.MdiParent = Me
        frmClientFamily.Show()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        frmClientNominee.MdiParent = Me
        frmClientNominee.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        frmMedicalHistory.MdiParent = Me
        frmMedicalHistory.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        frmDoctors.MdiParent = Me
        frmDoctors.Show()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        frmBranch.MdiParent = Me
        frmBranch.Show()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmRevivalCalculator.MdiParent = Me
        frmRevivalCalculator.Show()
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        frmPaidupLoanSurrenderCalculator.MdiParent = Me
        frmPaidupLoanSurrenderCalculator.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmDeposits.MdiParent = Me
        frmDeposits.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Call Shell("calc.exe", vbMinimizedFocus)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmCoverImages.MdiParent = Me
        frmCoverImages.Show()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        frmPresentation.MdiParent = Me
        frmPresentation.Show()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        frmEditPlans.MdiParent = Me
        frmEditPlans.Show()
    End Sub

    Private Sub AddEditPlanDescriptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEditPlanDescriptionToolStripMenuItem.Click
        frmPlanDescription.MdiParent = Me
        frmPlanDescription.Show()
    End Sub

    Private Sub BackupDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        frmDBBackup.MdiParent = Me
        frmDBBackup.Show()
    End Sub

    ''' <summary>
    ''' On each tick the clock label is refreshed and Reminder is searched for a row matching the
    ''' current date and minute. Since the time is compared as a short time string, every tick that
    ''' falls within a reminder's minute matches again and re-shows frmReminders.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ToolStripLabel2.Text = DateTime.Now.ToShortTimeString
            ' The ? markers are bound by position, so the Dato value must be added before the Time
            ' value.
            sSql = "select * from Reminder where (Dato=? AND Time=?)"
            If objcon12.con.State = ConnectionState.Closed Then
                objcon12.con.Open()
            End If
            cmd11 = New OleDbCommand(sSql, objcon12.con)
            ' ToolStripLabel1 is written only in frmMain_Load, so the date searched is the date
            ' the program was started.
            cmd11.Parameters.AddWithValue("@Dato", CDate(ToolStripLabel1.Text))
            cmd11.Parameters.AddWithValue("@Time", ToolStripLabel2.Text)
            dr = cmd11.ExecuteReader
            If dr.HasRows = False Then
                ' Runs when no reminder is due this tick.
                objPlayer.Stop()
            Else
                frmReminders.Show()
            End If
            dr.Close()
            objcon12.con.Close()
        Catch OleEx As OleDb.OleDbException
            ' A failure shows a message box on each tick for as long as the error persists.
            MessageBox.Show(OleEx.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
    End Sub

    Private Sub MaturityValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaturityValueToolStripMenuItem.Click
        frmMaturitycalc.MdiParent = Me
        frmMaturitycalc.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' This form, like frmLICForms and frmViewNAV, is shown without setting MdiParent, so it
        ' opens outside the MDI area.
        frmHelp.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        frmRecevPremInPart.MdiParent = Me
        frmRecevPremInPart.Show()
    End Sub

    Private Sub PartPremiumRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartPremiumRegisterToolStripMenuItem.Click
        frmPartPaymentRegister.MdiParent = Me
        frmPartPaymentRegister.Show()
    End Sub

    Private Sub SendSMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendSMSToolStripMenuItem.Click
        frmSMS.MdiParent = Me
        frmSMS.Show()
    End Sub

    Private Sub LICFormsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LICFormsToolStripMenuItem.Click
        frmLICForms.Show()
    End Sub

    Private Sub ImportLICDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLICDataToolStripMenuItem.Click
        frmCustomers.MdiParent = Me
        frmCustomers.Show()
    End Sub

    Private Sub SendEmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendEmailToolStripMenuItem.Click
        frmEmail.MdiParent = Me
        frmEmail.Show()
    End Sub

    Private Sub ConfigureEmailAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureEmailAccountToolStripMenuItem.Click
        frmConfigureEmailAccount.MdiParent = Me
        frmConfigureEmailAccount.Show()
    End Sub

    Private Sub CustomerRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerRegisterToolStripMenuItem.Click
        ' This handler shows frmClientRegister without setting MdiParent. The form opens as a
        ' top-level window unless an earlier call has already made it a child.
        frmClientRegister.Show()
    End Sub

    Private Sub OnlineFUPUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineFUPUpdateToolStripMenuItem.Click
        frmOnlineFUPUpdate.MdiParent = Me
        frmOnlineFUPUpdate.Show()
    End Sub

    Private Sub ViewCurrentNAVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCurrentNAVToolStripMenuItem.Click
        frmViewNAV.Show()
    End Sub
End Class
