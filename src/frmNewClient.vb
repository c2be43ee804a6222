' Works out a client's instalment premium from the plan, age, term, sum assured and payment mode
' entered on the form, and keeps every intermediate value in a text box. Faktors reads the rate
' per thousand and the rebates from the RateChart and Plans tables. LargeSum copies one of the
' band rebates that Faktors filled into txtB. AccidentBenefit sets the accident figure per plan,
' for three plans from an Acc_ table. Premium_Calc only reads these boxes, so Faktors, LargeSum
' and AccidentBenefit must have filled them before it runs, and LargeSum needs Faktors first. All
' arithmetic relies on implicit string-to-number conversion of box text.
Imports System.Data.OleDb
Partial Public Class frmNewClient
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbPlan_No As System.Windows.Forms.ComboBox
    Friend WithEvents txtSA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the payment-mode code that Premium_Calc branches on: Y, H, Q, M, SSS or S.
    ''' </summary>
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents txtPremium As System.Windows.Forms.TextBox
    Friend WithEvents cmbPPT As System.Windows.Forms.ComboBox
    Friend WithEvents txtHyRebate As System.Windows.Forms.TextBox
    Friend WithEvents txtYRebate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the premium rate per thousand sum assured that Faktors loads and Premium_Calc reduces
    ''' by the rebates.
    ''' </summary>
    Friend WithEvents txtMainFactors As System.Windows.Forms.TextBox
    Friend WithEvents txtAccidentFigure As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the large-sum band rebate per thousand, which LargeSum copies from one of the txtLsa
    ''' boxes.
    ''' </summary>
    Friend WithEvents txtB As System.Windows.Forms.TextBox

#Region "Variable Declarations"
    ''' <summary>
    ''' Each ClassCon and command pair serves one lookup: 13, 14 and 15 serve the Acc_162, Acc_168
    ''' and Acc_169 tables, 16 serves RateChart and 17 serves Plans.
    ''' </summary>
    Dim objcon13 As New ClassCon
    Dim cmd13 As OleDbCommand
    Dim objcon14 As New ClassCon
    Dim cmd14 As OleDbCommand
    Dim objcon15 As New ClassCon
    Dim cmd15 As OleDbCommand
    Dim objcon16 As New ClassCon
    Dim cmd16 As OleDbCommand
    Dim objcon17 As New ClassCon
    Dim cmd17 As OleDbCommand
#End Region

#Region "Compute Accident Benefit"
    ''' <summary>
    ''' Plans are matched on the exact combo text, with no Else, so a plan not listed here leaves
    ''' the previous accident figure in place. Most branches divide the sum-assured text directly,
    ''' which converts it to a number at run time and throws to the caller's Try if it is not
    ''' numeric.
    ''' </summary>
    Private Sub AccidentBenefit()
        If cmbPlan_No.Text = "2" Then
            txtAccidentFigure.Text = (CLng(txtSA.Text) / 1000).ToString()
        End If
        If cmbPlan_No.Text = "5" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "14" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "41" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "50" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "43" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "48" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "75" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "88" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "89" Then
            ' Adds a flat 100 on top of the per-thousand figure, so a sum assured of 200000 gives
            ' 200 + 100 = 300.
            txtAccidentFigure.Text = (txtSA.Text / 1000) + 100
        End If
        If cmbPlan_No.Text = "90" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "91" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "93" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "102" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "103" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "106" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "107" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "108" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "114" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "133" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "136" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "147" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "148" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "149" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "159" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "160" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        ' Plans 162, 168 and 169 take a per-thousand accident rate from their own table, keyed by
        ' term and premium-paying term. If no row matches, the previous figure stays.
        If cmbPlan_No.Text = "162" Then
            Try
                If objcon13.con.State = ConnectionState.Closed Then
                    objcon13.con.Open()
                End If
                cmd13 = New OleDbCommand("select Rates from Acc_162 where (Term=? and PPT=?)", objcon13.con)
                ' OleDb binds parameters by position, not by name, so these Add calls must follow
                ' the order of the ? marks in the query.
                cmd13.Parameters.AddWithValue("@Term", cmbTerm.Text)
                cmd13.Parameters.AddWithValue("@PPT", cmbPPT.Text)
                Dim rdr13 As OleDbDataReader
                rdr13 = cmd13.ExecuteReader
                If rdr13.Read Then
                    If IsDBNull(rdr13.Item("Rates")) Then
                        txtAccidentFigure.Text = 0
                    Else
                        ' Scales the table rate by thousands of sum assured: a rate of 1.5 with a
                        ' sum assured of 100000 gives 1.5 × 100 = 150.
                        txtAccidentFigure.Text = (rdr13.Item("Rates") * (txtSA.Text / 1000))
                    End If
                End If
                rdr13.Close()
                objcon13.con.Close()
            Catch ex As Exception
                objcon13.con.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
        If cmbPlan_No.Text = "164" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "165" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "167" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "168" Then
            Try
                If objcon14.con.State = ConnectionState.Closed Then
                    objcon14.con.Open()
                End If
                cmd14 = New OleDbCommand("select Rates from Acc_168 where (Term=? and PPT=?)", objcon14.con)
                cmd14.Parameters.AddWithValue("@Term", cmbTerm.Text)
                cmd14.Parameters.AddWithValue("@PPT", cmbPPT.Text)
                Dim rdr14 As OleDbDataReader
                rdr14 = cmd14.ExecuteReader
                If rdr14.Read Then
                    If IsDBNull(rdr14.Item("Rates")) Then
                        txtAccidentFigure.Text = 0
                    Else
                        txtAccidentFigure.Text = (rdr14.Item("Rates") * (txtSA.Text / 1000))
                    End If
                End If
                rdr14.Close()
                objcon14.con.Close()
            Catch ex As Exception
                objcon14.con.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
        If cmbPlan_No.Text = "169" Then
            Try
                If objcon15.con.State = ConnectionState.Closed Then
                    objcon15.con.Open()
                End If
                cmd15 = New OleDbCommand("select Rates from Acc_169 where (Term=? and PPT=?)", objcon15.con)
                cmd15.Parameters.AddWithValue("@Term", cmbTerm.Text)
                cmd15.Parameters.AddWithValue("@PPT", cmbPPT.Text)
                Dim rdr15 As OleDbDataReader
                rdr15 = cmd15.ExecuteReader
                If rdr15.Read Then
                    If IsDBNull(rdr15.Item("Rates")) Then
                        txtAccidentFigure.Text = 0
                    Else
                        txtAccidentFigure.Text = (rdr15.Item("Rates") * (txtSA.Text / 1000))
                    End If
                End If
                rdr15.Close()
                objcon15.con.Close()
            Catch ex As Exception
                objcon15.con.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
        If cmbPlan_No.Text = "171" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "175" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "177" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "178" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "179" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "180" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "181" Then
            txtAccidentFigure.Text = (txtSA.Text / 1000)
        End If
        If cmbPlan_No.Text = "183" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "184" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "185" Then
            txtAccidentFigure.Text = 0
        End If
        If cmbPlan_No.Text = "186" Then
            txtAccidentFigure.Text = 0
        End If

    End Sub
#End Region

#Region "Look Up Factors"
    ''' <summary>
    ''' Fills the premium rate per thousand sum assured for the plan, age and term from RateChart,
    ''' and the plan's rebates from Plans. A row not found leaves the boxes as they were.
    ''' </summary>
    Private Sub Faktors()
        Try
            If objcon16.con.State = ConnectionState.Closed Then
                objcon16.con.Open()
            End If
            ' The three parameters are positional and must stay in the order Plan_No, Age, Term to
            ' match the ? marks.
            cmd16 = New OleDbCommand("select Factors from RateChart where (Plan_No=? and Age=? and Term=?)", objcon16.con)
            cmd16.Parameters.AddWithValue("@Plan_No", cmbPlan_No.Text)
            cmd16.Parameters.AddWithValue("@Age", txtAge.Text)
            cmd16.Parameters.AddWithValue("@Term", cmbTerm.Text)
            Dim rdr16 As OleDbDataReader
            rdr16 = cmd16.ExecuteReader
            If rdr16.Read Then
                If IsDBNull(rdr16.Item("Factors")) Then
                    txtMainFactors.Text = 0
                Else
                    txtMainFactors.Text = rdr16.Item("Factors")
                End If
            End If
            rdr16.Close()
            objcon16.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            If objcon17.con.State = ConnectionState.Closed Then
                objcon17.con.Open()
            End If
            cmd17 = New OleDbCommand("select * from Plans where (Plan_No=?)", objcon17.con)
            cmd17.Parameters.AddWithValue("@Plan_No", cmbPlan_No.Text)
            Dim rdr17 As OleDbDataReader
            rdr17 = cmd17.ExecuteReader
            If rdr17.Read Then
                ' Each box reads the Plans column that its name ends with, e.g. txtYRebate YRebate.
                For Each box As TextBox In New TextBox() {txtYRebate, txtHyRebate, txtLsa50, txtLsa100, txtLsa1000}
                    If IsDBNull(rdr17.Item(box.Name.Substring(3))) Then
                        box.Text = 0
                    Else
                        box.Text = rdr17.Item(box.Name.Substring(3))
                    End If
                Next
            End If
            rdr17.Close()
            objcon17.con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Large Sum Assured Rebate"
    ''' <summary>
    ''' Sets B, the rebate per thousand sum assured, from the band that the sum assured falls in:
    ''' up to 50,000, 50,000 to 1,00,000, or above 1,00,000.
    ''' </summary>
    Private Sub LargeSum()
        ' The text is converted to a number for the comparison, and the bounds are inclusive. A
        ' sum assured of 50000 falls in the first band, and 75000 or exactly 100000 falls in the
        ' second, which uses txtLsa100.
        If txtSA.Text <= 50000 Then
            txtB.Text = txtLsa50.Text
        ElseIf txtSA.Text <= 100000 Then
            txtB.Text = txtLsa100.Text
        Else
            txtB.Text = txtLsa1000.Text
        End If
    End Sub
#End Region

#Region "Calculate Premium"
    ''' <summary>
    ''' Turns the rate per thousand into an instalment for the chosen mode. Only yearly and
    ''' half-yearly take the percentage rebate, and every mode subtracts the band rebate B and adds
    ''' the accident figure. Any other mode text leaves txtPremium unchanged. CLng rounds the result
    ''' to the nearest whole number, with halves going to the even number.
    ''' </summary>
    Private Sub Premium_Calc()
        Dim prem1, prem2, prem3, prem4 As Double
        If cmbMode.Text = "Y" Then
            ' Yearly example: a rate of 50, YRebate of 3, B of 2 and sum assured of 100000 give a
            ' rebate of 1.5, then 48.5, then 46.5, then 46.5 × 100 + an accident figure of 100 =
            ' 4750.
            prem2 = ((txtMainFactors.Text * txtYRebate.Text) / 100)
            prem1 = (txtMainFactors.Text - prem2)
            prem3 = (prem1 - txtB.Text)
            prem4 = (txtSA.Text / 1000)
            txtPremium.Text = CLng(((prem3 * prem4) + txtAccidentFigure.Text))
        ElseIf cmbMode.Text = "H" Then
            ' Half-yearly works like yearly but uses the half-yearly rebate and halves the annual
            ' total.
            prem2 = ((txtMainFactors.Text * txtHyRebate.Text) / 100)
            prem1 = (txtMainFactors.Text - prem2)
            prem3 = (prem1 - txtB.Text)
            prem4 = (txtSA.Text / 1000)
            txtPremium.Text = CLng(((prem3 * prem4) + txtAccidentFigure.Text) / 2)
        ElseIf cmbMode.Text = "Q" Then
            ' Quarterly skips the percentage rebate and divides the annual total by four.
            prem3 = (txtMainFactors.Text - txtB.Text)
            prem4 = (txtSA.Text / 1000)
            txtPremium.Text = CLng(((prem3 * prem4) + txtAccidentFigure.Text) / 4)
        ElseIf cmbMode.Text = "M" Then
            ' Here prem2 to prem4 hold different quantities than in the other branches. prem4 is
            ' the annual total and prem1 is that total loaded by 5 percent.
            prem2 = (txtMainFactors.Text - txtB.Text)
            prem3 = (txtSA.Text / 1000)
            prem4 = ((prem2 * prem3) + txtAccidentFigure.Text)
            prem1 = ((prem4 * 5) / 100) + prem4
            ' Example: a rate of 50, B of 2, sum assured of 100000 and accident figure of 100 give
            ' 4900, which the 5 percent loading raises to 5145. 5145 / 12 = 428.75, which rounds
            ' to 429.
            txtPremium.Text = CLng(prem1 / 12)
        ElseIf cmbMode.Text = "SSS" Then
            ' SSS divides the annual total by 12 like monthly but without the 5 percent loading.
            prem3 = (txtMainFactors.Text - txtB.Text)
            prem4 = (txtSA.Text / 1000)
            txtPremium.Text = CLng(((prem3 * prem4) + txtAccidentFigure.Text) / 12)
        ElseIf cmbMode.Text = "S" Then
            ' S returns the whole annual total without any percentage rebate or division.
            prem3 = (txtMainFactors.Text - txtB.Text)
            prem4 = (txtSA.Text / 1000)
            txtPremium.Text = CLng(((prem3 * prem4) + txtAccidentFigure.Text))
        End If

    End Sub
#End Region

End Class
