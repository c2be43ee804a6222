Partial Public Class frmNewClient
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents cmbPolicyType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Receives the two-digit code of the status picked in cmbStatus, for example 41 for "Lapse".
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives the one-letter code of the policy type picked in cmbPolicyType: O for Ordinary, S
    ''' for SSS.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every edit of the age calls Faktors at once, so typing an age digit by digit recalculates
    ''' after each digit; clearing the box does nothing, so whatever the other boxes showed stays on
    ''' screen.
    ''' </summary>
    Private Sub txtAge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAge.TextChanged
        If txtAge.Text = "" Then

        Else
            Faktors()
        End If

    End Sub

    Private Sub cmbTerm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTerm.TextChanged
        ' Gated on age, not term: a term change with blank age skips recalculation.
        If txtAge.Text = "" Then

        Else
            Faktors()
        End If
    End Sub

    ''' <summary>
    ''' Same checks as Button7_Click; keep both in step.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fields are checked in a fixed order (age, sum assured, term, mode) and only the first
        ' failing one gets the message and focus. Val turns non-numeric text into 0, so a sum
        ' assured of "abc" or "-5" fails like a blank one, and a term of "abc" fails like "0".
        If txtAge.Text = "" Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            txtAge.Focus()
        ElseIf Val(txtSA.Text) <= 0 Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            txtSA.Focus()
        ElseIf Val(cmbTerm.Text) = 0 Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            cmbTerm.Focus()
        ElseIf cmbMode.Text = "Select" Then
            ' A mode still showing the "Select" placeholder counts as not chosen.
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            cmbMode.Focus()
        Else

            ' The three steps run in this order inside one Try; the test class describes B and the
            ' accident figure being worked out before the premium by mode, so Premium_Calc stays
            ' last. An exception in any step skips the rest and shows only its message.
            Try
                AccidentBenefit()
                LargeSum()
                Premium_Calc()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtBasicPremium_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtPremium.Visible = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Factors are recalculated before the checks, so this runs even when validation below
        ' fails.
        Faktors()
        ' A failed check leaves txtPremium as it was, which is why the blank-field test empties it
        ' before clicking.
        If txtAge.Text = "" Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            txtAge.Focus()
        ElseIf Val(txtSA.Text) <= 0 Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            txtSA.Focus()
        ElseIf Val(cmbTerm.Text) = 0 Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            cmbTerm.Focus()
        ElseIf cmbMode.Text = "Select" Then
            MsgBox("Please fill data properly", MsgBoxStyle.Information, "Information")
            cmbMode.Focus()
        Else
            ' For plan 75, age 30, term 20, sum assured 100000 and mode Y this yields a premium of
            ' 4700. A plan with no rate rows makes a conversion from an empty string to Double
            ' fail, and the Catch shows that text as the one message.
            Try
                AccidentBenefit()
                LargeSum()
                Premium_Calc()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbPolicyType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPolicyType.TextChanged
        ' TextChanged fires on every edit, so partly typed text also reaches the message branch;
        ' TextBox2 keeps its earlier code.
        If cmbPolicyType.Text = "Ordinary" Then
            TextBox2.Text = "O"
        ElseIf cmbPolicyType.Text = "SSS" Then
            TextBox2.Text = "S"
        Else
            MsgBox("Invalid Policy Type!", MsgBoxStyle.Information, "Smart Agents Lite")
        End If
    End Sub

    Private Sub cmbStatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.TextChanged
        ' Unmatched text leaves TextBox1 unchanged and shows no message.
        If cmbStatus.Text = "In Force" Then
            ' Assigning an Integer to Text converts it to a string, so picking "Lapse" leaves
            ' TextBox1 reading "41".
            TextBox1.Text = 21
        ElseIf cmbStatus.Text = "Single Premium" Then
            TextBox1.Text = 33
        ElseIf cmbStatus.Text = "Surrender" Then
            TextBox1.Text = 81
        ElseIf cmbStatus.Text = "Lapse" Then
            TextBox1.Text = 41
        ElseIf cmbStatus.Text = "Paidup" Then
            TextBox1.Text = 31
        ElseIf cmbStatus.Text = "Fully Paidup" Then
            TextBox1.Text = 32
        ElseIf cmbStatus.Text = "Maturity Intimation" Then
            TextBox1.Text = 72
        ElseIf cmbStatus.Text = "Maturity Paidup" Then
            TextBox1.Text = 83
        ElseIf cmbStatus.Text = "Death Intimation" Then
            TextBox1.Text = 71
        ElseIf cmbStatus.Text = "Death Paidup" Then
            TextBox1.Text = 82
        ElseIf cmbStatus.Text = "77" Then
            ' Here the status text is already the code itself.
            TextBox1.Text = 77

        End If
    End Sub
End Class
