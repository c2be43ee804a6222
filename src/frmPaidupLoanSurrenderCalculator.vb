' Calculates a policy's paid-up value, surrender value and loan amount from form fields, drawing
' its data from an OLE DB database. On load the form fills the client and plan combo boxes.
' Button1 copies a chosen client's policy details into the fields, and changing the plan name or
' the issue date fills in the plan number and the issue month. Button2 then looks up a bonus rate
' from BonusChart and a surrender factor from SVChart into text boxes and computes the three
' results from those boxes. Each lookup has its own connection and command fields, opens the
' connection only if it is closed, and closes it after a successful read.
Imports System.Data.OleDb
Public Class frmPaidupLoanSurrenderCalculator
    ''' <summary>
    ''' Each lookup has its own connection holder, so the plan-name lookup that runs while
    ''' Load_Data's reader is still open uses a different connection.
    ''' </summary>
    Dim objcon As New ClassCon
    Dim cmd1 As New OleDbCommand
    Dim objcon1 As New ClassCon
    ''' <summary>
    ''' DS1 holds the Plans table and DS holds the Clients table, and both stay in use as data
    ''' sources for the combo boxes.
    ''' </summary>
    Dim DS1 As New DataSet
    Dim objcon2 As New ClassCon
    Dim DS As New DataSet
    Dim objcon3 As New ClassCon
    Dim cmd2 As New OleDbCommand
    Dim objcon10 As New ClassCon
    Dim cmd10 As New OleDbCommand
    Dim objcon11 As New ClassCon
    Dim cmd11 As New OleDbCommand

    Private Sub ClientsCombo()

        If objcon2.con.State = ConnectionState.Closed Then
            objcon2.con.Open()
        End If
        Dim da As New OleDbDataAdapter("select * from Clients order by Client_ID", objcon2.con)
        ' Clearing first stops a repeated call from adding a second copy of every client row to
        ' the bound table.
        DS.Clear()
        da.Fill(DS, "Clients")
        Me.cmbClient_ID.DataSource = DS.Tables("Clients")
        cmbClient_ID.DisplayMember = "Client_ID"
        objcon2.con.Close()
    End Sub
    Private Sub ComboPlanName()
        If objcon1.con.State = ConnectionState.Closed Then
            objcon1.con.Open()
        End If
        Dim da As New OleDbDataAdapter("select * from Plans order by Plan_Name", objcon1.con)
        DS1.Clear()
        da.Fill(DS1, "Plans")
        ' cmbPlan_Name's text is later matched against BonusChart.Plan_Name, so the list is built
        ' from plan names rather than plan numbers.
        Me.cmbPlan_Name.DataSource = DS1.Tables("Plans")
        cmbPlan_Name.DisplayMember = "Plan_Name"
        objcon1.con.Close()
    End Sub
    Private Sub Load_Data()
        Try
            If objcon.con.State = ConnectionState.Closed Then
                objcon.con.Open()
            End If
            ' Only the first matching client row is read, and if no row matches, every field keeps
            ' its current value.
            cmd1 = New OleDbCommand("select * from Clients where (Client_ID=?)", objcon.con)
            cmd1.Parameters.AddWithValue("@Client_ID", cmbClient_ID.Text)
            Dim reader As OleDbDataReader
            reader = cmd1.ExecuteReader
            If reader.Read = True Then
                If IsDBNull(reader.Item("Plan_Name")) = True Then
                    ' Setting the plan name raises cmbPlan_Name_TextChanged, which fills
                    ' txtPlan_No from Plans. The Plan_No assignment below then always overwrites
                    ' that with the client's own value or placeholder.
                    Me.cmbPlan_Name.Text = "Plan_Name"
                Else
                    Me.cmbPlan_Name.Text = reader.Item("Plan_Name")
                End If
                If IsDBNull(reader.Item("Plan_No")) = True Then
                    Me.txtPlan_No.Text = "Plan_No"
                Else
                    Me.txtPlan_No.Text = reader.Item("Plan_No")
                End If
                If IsDBNull(reader.Item("Term")) = True Then
                    Me.cmbTerm.Text = "No Record"
                Else
                    ' The term text later goes through CDbl in LoadFactors and the division in
                    ' Button2_Click, so the "No Record" placeholder makes both of those steps fail
                    ' and show a message.
                    Me.cmbTerm.Text = reader.Item("Term")
                End If
                If IsDBNull(reader.Item("SA")) = True Then
                    Me.txtSA.Text = "No Record"
                Else
                    Me.txtSA.Text = reader.Item("SA")
                End If
                If IsDBNull(reader.Item("Issue_Date")) = True Then
                    ' The picker takes no placeholder text, so a missing issue date falls back
                    ' to today.
                    Me.dtpIssue_Date.Text = Today
                Else
                    ' Setting the picker's text raises its change events, which copy the issue
                    ' month into txtMonth for LoadBonus.
                    Me.dtpIssue_Date.Text = reader.Item("Issue_Date")
                End If
            End If
            reader.Close()
            objcon.con.Close()
        Catch ex As Exception
            ' Closing here as well leaves the connection closed even when the query or a field
            ' assignment fails.
            objcon.con.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the bonus column by sum assured band and issue month. The _JM_ columns cover months 1
    ''' to 3 and the _AD_ columns cover months 4 to 12. If no chart row matches, the bonus is 0.
    ''' </summary>
    Private Sub LoadBonus()
        ' The bonus is reset first, so an unmatched or failed lookup never leaves a previous
        ' client's bonus in place.
        Me.txtBonus.Text = 0
        ' These conditions convert the text to numbers outside the Try, so non-numeric SA or month
        ' text throws from here to Calculate's Catch. Branches are tested in order, so an SA of
        ' exactly 25000 takes this first band.
        If txtSA.Text <= 25000 And txtMonth.Text <= 3 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                ' Only the first BonusChart row for the plan and premium years is read, and the
                ' six branches differ only in which column they take.
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                ' CDbl runs inside the Try, so a premium-years text such as the initial "Years"
                ' shows its conversion message here and leaves the bonus at 0.
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_JM_25")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_JM_25")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf txtSA.Text <= 25000 And txtMonth.Text >= 4 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_AD_25")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_AD_25")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf txtSA.Text >= 25000 And txtSA.Text <= 50000 And txtMonth.Text <= 3 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_JM_25_1_50")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_JM_25_1_50")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf txtSA.Text >= 25000 And txtSA.Text <= 50000 And txtMonth.Text >= 4 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_AD_25_1_50")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_AD_25_1_50")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf txtSA.Text > 50000 And txtMonth.Text <= 3 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_JM_50")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_JM_50")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf txtSA.Text > 50000 And txtMonth.Text >= 4 Then
            Try
                If objcon11.con.State = ConnectionState.Closed Then
                    objcon11.con.Open()
                End If
                cmd11 = New OleDbCommand("select * from BonusChart where (Plan_Name=? and Premium_Years=?)", objcon11.con)
                cmd11.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
                cmd11.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
                Dim reader As OleDbDataReader
                reader = cmd11.ExecuteReader
                If reader.Read = True Then
                    If IsDBNull(reader.Item("SA_AD_50")) = True Then
                        Me.txtBonus.Text = 0
                    Else
                        Me.txtBonus.Text = reader.Item("SA_AD_50")
                    End If
                End If

                reader.Close()
                objcon11.con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Looks up the surrender factor, a percentage, for the premium years and term. If no row
    ''' matches, the factor is 0.
    ''' </summary>
    Private Sub LoadFactors()
        Me.txtSFactors.Text = 0
        Try
            If objcon10.con.State = ConnectionState.Closed Then
                objcon10.con.Open()
            End If
            ' Both keys are passed as Double, and the first matching row's Factors value becomes
            ' the percentage that Button2_Click applies to the paid-up value.
            cmd10 = New OleDbCommand("select * from SVChart where (Premium_Years=? and Term=?)", objcon10.con)
            cmd10.Parameters.AddWithValue("@Premium_Years", CDbl(cmbPremiumYears.Text))
            ' cmbTerm starts as 0 from the form load, so until a client is loaded this query looks
            ' for Term = 0.
            cmd10.Parameters.AddWithValue("@Term", CDbl(cmbTerm.Text))
            Dim reader As OleDbDataReader
            reader = cmd10.ExecuteReader
            If reader.Read = True Then
                If IsDBNull(reader.Item("Factors")) = True Then
                    Me.txtSFactors.Text = 0
                Else
                    Me.txtSFactors.Text = reader.Item("Factors")
                End If
            End If

            reader.Close()
            objcon10.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub frmPaidupLoanSurrenderCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These starting texts hold until a client is loaded or values are chosen. "Years" is not
        ' numeric, so the calculation shows conversion messages until the premium years are set.
        Me.cmbTerm.Text = 0
        Me.cmbPremiumYears.Text = "Years"
        Call ClientsCombo()
        Call ComboPlanName()


    End Sub
    ''' <summary>
    ''' This runs on every text change, including typing and the assignment made in Load_Data, so
    ''' the plan number follows the plan name. A name with no match in Plans leaves txtPlan_No as it
    ''' was.
    ''' </summary>
    Private Sub cmbPlan_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPlan_Name.TextChanged
        Try
            If objcon3.con.State = ConnectionState.Closed Then
                objcon3.con.Open()
            End If
            cmd2 = New OleDbCommand("select * from Plans where [Plan_Name]=?", objcon3.con)
            cmd2.Parameters.AddWithValue("@Plan_Name", cmbPlan_Name.Text)
            Dim reader As OleDbDataReader
            reader = cmd2.ExecuteReader
            If reader.Read = True Then
                If IsDBNull(reader.Item("Plan_No")) = True Then
                    txtPlan_No.Text = "No Record"
                Else
                    txtPlan_No.Text = reader.Item("Plan_No")
                End If
            End If
            reader.Close()
            objcon3.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Load_Data()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' The two lookups must run first because the formulas below read txtBonus and
            ' txtSFactors. A non-numeric SA or month makes LoadBonus throw to this Catch, and then
            ' LoadFactors and the formulas are skipped.
            Call LoadBonus()
            Call LoadFactors()
            ' Paid-up value is premium years / term × SA, plus bonus per thousand × SA. For
            ' example, 10 / 20 × 100000 + 40 / 1000 × 100000 = 50000 + 4000 = 54000. A term of 0
            ' makes the division infinite and CLng then throws, and its message is shown.
            Me.txtRPaidup.Text = CLng(cmbPremiumYears.Text / cmbTerm.Text * txtSA.Text + txtBonus.Text / 1000 * txtSA.Text)
            ' Surrender is taken from the already rounded paid-up text, so it must come after that
            ' assignment. With a factor of 30, 30 × 54000 / 100 = 16200. CLng rounds halves to the
            ' even whole number, so 2.5 becomes 2.
            Me.txtRSurrender.Text = CLng(txtSFactors.Text * txtRPaidup.Text / 100)
            ' The loan is 90% of the surrender value, for example 16200 × 90 / 100 = 14580.
            Me.txtRLoan.Text = CLng(txtRSurrender.Text * 90 / 100)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dtpIssue_Date_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpIssue_Date.TextChanged, dtpIssue_Date.ValueChanged
        ' Handling both events keeps txtMonth at the picked date's month, a value from 1 to 12,
        ' which LoadBonus splits into months 1 to 3 and months 4 to 12.
        Me.txtMonth.Text = Me.dtpIssue_Date.Value.Month
    End Sub
End Class
