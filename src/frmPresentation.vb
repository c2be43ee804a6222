' Builds a year-by-year schedule from the form's inputs and writes one row per year into the Qdata
' table. Button1_Click runs Loops and turns any exception into a message box. For each year from 1
' to the term, Loops computes yearly premium, tax, net premium and a bonus figure, then picks
' money-back and accumulated reinvestment amounts by plan number, and for some plans by term. The
' text boxes txtMoneyBack, txtReinvestment and txtRev act as working state across years: each
' year's branch writes them, later years read them, and the insert copies the money-back and
' txtRev texts into the row.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class frmPresentation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared by Loops and Button1_Click; only its con member is used, as the OleDb connection for
    ''' every insert.
    ''' </summary>
    Dim objcon2 As New ClassCon
    ''' <summary>
    ''' Loops replaces this with a fresh command on every row, so after a run it holds only the last
    ''' year's insert.
    ''' </summary>
    Dim cmd2 As New OleDbCommand

    ''' <summary>
    ''' An exception from parsing a text box or from the database stops the loop at the failing
    ''' year; rows already inserted for earlier years are not undone here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Loops()
        Catch ex As Exception
            ' A failed row leaves the connection that Loops opened for it open.
            objcon2.con.Close()
            ' Only the exception text is shown; the success box at the end of Loops is not reached
            ' on failure.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Per-year figures live in locals, while money-back and reinvestment figures are carried in
    ''' text boxes. txtReinvestment accumulates across years and is never reset in this method, so a
    ''' schedule seeds from its first instalment only when the box starts at zero; a second click
    ''' continues from the value the previous run left.
    ''' </summary>
    Private Sub Loops()
        ' Counts years from 1, so row 1 is one year after the commencement date and one year above
        ' the entered age.
        Dim yer As Integer = 1
        ' With Option Strict Off the term text is converted to a number here: a term of 15 gives
        ' 15 passes, a term of 0 or less gives none and still reports success, and non-numeric
        ' text throws before any row is written.
        Do Until yer > txtTerm.Text
            ' If no mode below matches, YearlyPPT is not assigned in this pass and keeps the
            ' previous year's value (zero in year 1), because VB does not reset a loop-local Dim
            ' that has no initializer.
            Dim YearlyPPT As Integer
            Dim Tax As Integer
            Dim ANetPPT As Integer
            Dim BonLoy As Integer
            ' AddYears keeps month and day, moving a 29 February start to 28 February in non-leap
            ' years.
            Dim tdate As Date = dtpCDate.Value.AddYears(yer)
            ' String plus Integer adds numerically under Option Strict Off: entry age 30 gives 31
            ' in year 1 and 45 in year 15. Plan 159 keys its payouts on this value rather than on
            ' yer.
            Dim Age As Integer = txtAge.Text + yer
            ' Years past cmbPPT, compared numerically, have no premium, so tax, net premium and
            ' the bonus figure are all zero for them. Within it, the mode sets instalments per
            ' year: 1000 entered with Quarterly gives 4000.
            If yer > cmbPPT.Text Then
                YearlyPPT = 0
            ElseIf cmbMode.Text = "SSS" Then
                ' SSS is counted as twelve instalments a year, the same as Monthly.
                YearlyPPT = txtPremium.Text * 12
            ElseIf cmbMode.Text = "Monthly" Then
                YearlyPPT = txtPremium.Text * 12
            ElseIf cmbMode.Text = "Quarterly" Then
                YearlyPPT = txtPremium.Text * 4
            ElseIf cmbMode.Text = "Half-Yearly" Then
                YearlyPPT = txtPremium.Text * 2
            ElseIf cmbMode.Text = "Yearly" Then
                YearlyPPT = txtPremium.Text * 1
            End If
            ' The Double result is rounded into the Integer with VB's round-half-to-even: 12000 at
            ' 4.5% gives 540, while 12100 at 2.5% gives 302.5, stored as 302.
            Tax = (YearlyPPT * txtTaxRate.Text) / 100
            ' Net premium is what remains after tax: 12000 − 540 = 11460.
            ANetPPT = YearlyPPT - Tax
            ' The bonus rate is added on top of the gross premium, not the net: 12000 at 5% gives
            ' 12600, also rounded into an Integer.
            BonLoy = YearlyPPT + (YearlyPPT * txtBonRate.Text) / 100

            ' Plan text must match exactly. In the reinvesting plans (75, 93, 106, 107, 108, 160),
            ' yer selects the payout year; every other year writes 0 to txtMoneyBack and txtRev
            ' but leaves txtReinvestment untouched, so the accumulated sum carries to the next
            ' payout year.
            If cmbPlan_No.Text = "75" Then
                ' The first instalment only sets txtMoneyBack; nothing is reinvested yet, and
                ' txtRev keeps the 0 that years 1 to 4 wrote.
                If yer = 5 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack 
                ElseIf yer = 10 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    ' The loop runs over the policy years since the previous instalment, so five
                    ' passes compound five years at 8%.
                    For reinvestYear As Integer = 6 To 10
                        ' interest is recomputed on every pass but only enters the sum on the
                        ' seeding pass; later passes compound txtReinvestment itself. It reads
                        ' txtMoneyBack, which now holds this year-10 instalment.
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        ' The text is compared numerically, so it must parse as a number. When it
                        ' is zero, the first pass seeds it with the instalment plus 8%; a value
                        ' left by a previous click skips the seed and is compounded instead.
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 5 Then
                            ' With txtSA 100000 the instalment is 20000: pass 6 gives 21600, then
                            ' 23328, 25194.24 and 27209.78, ending at 29386.56 after pass 10, i.e.
                            ' 20000 × 1.08^5.
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    ' txtRev shows the accumulated sum only on payout rows; the next year's Else
                    ' branch sets it back to 0.
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    ' The year-15 instalment is added to the amount carried from year 10 before
                    ' compounding.
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 11 To 15
                        ' Only the interest from pass 11 is used: (carried sum + instalment) × 8%.
                        ' With 29386.56 carried and 20000 paid, pass 11 gives 53337.48, and five
                        ' passes end near 72565, i.e. 49386.56 × 1.08^5.
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 11 Then
                            ' This 0 is overwritten after the loop, so the row still reports the
                            ' new total.
                            txtRev.Text = 0
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 11 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 20 Then
                    ' Takes 40% of txtSA, against 20% in earlier payout years: 100000 gives 40000.
                    txtMoneyBack.Text = txtSA.Text * 40 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 16 To 20
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 16 Then
                            txtRev.Text = 0
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    ' Non-payout years of plan 75, including any year past 20, record zeros but
                    ' keep txtReinvestment for the next payout.
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "93" Then '93 Plan 
                ' Plan 93 pays 15% of txtSA in years 5, 10, 15 and 20 and 40% in year 25, folding
                ' each later payout into the carried sum the same way as plan 75.
                If yer = 5 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 'MoneyBack
                ElseIf yer = 10 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 6 To 10
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        ' Same seeding test as plan 75 but with a plain Else, so a non-zero
                        ' starting value is compounded five times without the instalment being
                        ' added.
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 11 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 11 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 11 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 20 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 16 To 20
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 16 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 25 Then
                    ' With txtSA 100000, the year-25 instalment adds 40000 before the five passes
                    ' from 21 to 25.
                    txtMoneyBack.Text = txtSA.Text * 40 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 21 To 25
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 21 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            ' Passes 22 to 25 all satisfy this test, so each compounds by 8%.
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "106" Then
                ' Plan 106 works in four-year steps: 30% of txtSA in years 4 and 8 and 40% in year
                ' 12, with four-pass reinvestment loops.
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 30 / 100 'MoneyBack
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 30 / 100 'MoneyBack
                    Dim interest As Double
                    ' Four passes: a 30000 instalment grows to 30000 × 1.08^4 ≈ 40814.67.
                    For reinvestYear As Integer = 5 To 8
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 40 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 9 To 12
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 9 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 9 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    ' Year 15 pays no new instalment. txtMoneyBack still holds the 0 written by
                    ' year 14's Else, so the three passes only grow the carried sum by 1.08^3 ≈
                    ' 1.2597, and this row records 0 money back.
                    Dim interest As Double
                    For reinvestYear As Integer = 13 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 13 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 13 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "107" Then
                ' Plan 107 pays 25% of txtSA in years 4, 8, 12 and 15, using the same carrying
                ' pattern as plan 106.
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 25 / 100 'MoneyBack
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 25 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 5 To 8
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 25 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 9 To 12
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 9 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 9 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    txtMoneyBack.Text = txtSA.Text * 25 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 13 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 13 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 13 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 20 Then
                    ' Year 20 adds nothing new, because year 19 left txtMoneyBack at 0; the five
                    ' passes multiply the carried sum by 1.08^5.
                    Dim interest As Double
                    For reinvestYear As Integer = 16 To 20
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 16 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "108" Then
                ' Plan 108 pays 20% of txtSA in years 4, 8, 12, 15 and 18. Each loop length
                ' follows the gap since the previous payout: four, four, three and three passes.
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 5 To 8
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 9 To 12
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 9 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 9 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 13 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 13 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 13 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 18 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 16 To 18
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 16 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 25 Then
                    Dim interest As Double
                    ' Seven passes with no new instalment, since year 24 left txtMoneyBack at 0,
                    ' so the carried sum grows by 1.08^7 ≈ 1.7138.
                    For reinvestYear As Integer = 19 To 25
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 19 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 19 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If

            ElseIf cmbPlan_No.Text = "159" Then
                ' Plan 159 keys payouts on Age, not yer, and never reinvests. With entry age 10,
                ' Age 18 falls in year 8; ages already passed at entry never produce a payout row.
                If Age = 18 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100
                    txtRev.Text = 0
                ElseIf Age = 20 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100
                    txtRev.Text = 0
                ElseIf Age = 22 Then
                    txtMoneyBack.Text = txtSA.Text * 30 / 100
                    txtRev.Text = 0
                ElseIf Age = 24 Then
                    txtMoneyBack.Text = txtSA.Text * 30 / 100
                    txtRev.Text = 0
                ElseIf Age = 26 Then
                    ' Dividing by 1000 and multiplying by 75 gives 7.5% of txtSA: 100000 gives
                    ' 7500.
                    txtMoneyBack.Text = txtSA.Text / 1000 * 75
                    txtRev.Text = 0
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "160" And txtTerm.Text = "15" Then
                ' Reached only when the term text is exactly "15", compared as text unlike the
                ' loop condition. Pays 20% in years 5 and 10 and 60% in year 15.
                If yer = 5 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                ElseIf yer = 10 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 6 To 10
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    txtMoneyBack.Text = txtSA.Text * 60 / 100 'MoneyBack
                    Dim interest As Double
                    For reinvestYear As Integer = 11 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 11 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 11 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "160" And txtTerm.Text = "20" Then
                ' The twenty-year variant pays 20% in years 5, 10 and 15 and 40% in year 20,
                ' carrying and compounding as plan 75 does.
                If yer = 5 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 ' Money Back 
                ElseIf yer = 10 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100 ' Money Back 
                    Dim interest As Double
                    For reinvestYear As Integer = 6 To 10
                        interest = Val(txtMoneyBack.Text * 8 / 100)
                        If txtReinvestment.Text = 0 Then
                            txtReinvestment.Text = txtMoneyBack.Text + interest
                        Else
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 15 Then
                    txtMoneyBack.Text = txtSA.Text * 20 / 100
                    Dim interest As Double
                    For reinvestYear As Integer = 11 To 15
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 11 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 11 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                ElseIf yer = 20 Then
                    txtMoneyBack.Text = txtSA.Text * 40 / 100 ' Money Back 
                    Dim interest As Double
                    For reinvestYear As Integer = 16 To 20
                        interest = Val((CDbl(txtReinvestment.Text) + txtMoneyBack.Text) * 8 / 100)
                        If reinvestYear = 16 Then
                            txtReinvestment.Text = CDbl(txtReinvestment.Text) + txtMoneyBack.Text + interest
                        ElseIf reinvestYear > 16 Then
                            txtReinvestment.Text = txtReinvestment.Text + Val(txtReinvestment.Text * 8 / 100)
                        End If
                    Next
                    txtRev.Text = txtReinvestment.Text

                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If

            ElseIf cmbPlan_No.Text = "175" And txtTerm.Text = "9" Then
                ' Plan 175 pays 15% of txtSA every third year and never reinvests. Payout rows
                ' keep the txtRev 0 written by years 1 and 2, and the last year of the term falls
                ' to the Else and records nothing.
                If yer = 3 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 6 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' MoneyBack
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "175" And txtTerm.Text = "12" Then
                If yer = 3 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 6 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back
                ElseIf yer = 9 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "175" And txtTerm.Text = "15" Then
                If yer = 3 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 6 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' MoneyBack
                ElseIf yer = 9 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money back
                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "179" And txtTerm.Text = "12" Then ' 179 Plan
                ' Plan 179 pays every fourth year without reinvestment, and txtRev stays at the 0
                ' set in years 1 to 3; the last year of the term records nothing.
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "179" And txtTerm.Text = "16" Then
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 15 / 100 ' Money Back 
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If
            ElseIf cmbPlan_No.Text = "179" And txtTerm.Text = "20" Then
                ' Four 10% payouts, in years 4, 8, 12 and 16.
                If yer = 4 Then
                    txtMoneyBack.Text = txtSA.Text * 10 / 100 ' Money Back 
                ElseIf yer = 8 Then
                    txtMoneyBack.Text = txtSA.Text * 10 / 100
                ElseIf yer = 12 Then
                    txtMoneyBack.Text = txtSA.Text * 10 / 100
                ElseIf yer = 16 Then
                    txtMoneyBack.Text = txtSA.Text * 10 / 100
                Else
                    txtMoneyBack.Text = 0
                    txtRev.Text = 0
                End If

            Else
                ' Covers unlisted plan texts and plans 160, 175 and 179 whose term text matched
                ' none of the exact values above.
                txtMoneyBack.Text = 0
                txtRev.Text = 0
            End If

            ' Opening only when closed matters because OleDbConnection.Open throws on a connection
            ' that is already open.
            If objcon2.con.State = ConnectionState.Closed Then
                objcon2.con.Open()
            End If
            ' The ten ? placeholders bind by position, not by name, so the AddWithValue calls
            ' below must stay in the table's column order: txtQuotNo, year, date, age, yearly
            ' premium, tax, net premium, bonus figure, money back, txtRev.
            cmd2 = New OleDbCommand("INSERT INTO Qdata VALUES(?,?,?,?,?,?,?,?,?,?)", objcon2.con)
            cmd2.Parameters.AddWithValue("?", txtQuotNo.Text)
            cmd2.Parameters.AddWithValue("?", CStr(yer))
            ' Every value is passed as a string; CStr formats the date with the current culture,
            ' so the stored text follows the machine's regional settings.
            cmd2.Parameters.AddWithValue("?", CStr(tdate))
            cmd2.Parameters.AddWithValue("?", CStr(Age))
            cmd2.Parameters.AddWithValue("?", CStr(YearlyPPT))
            cmd2.Parameters.AddWithValue("?", CStr(Tax))
            cmd2.Parameters.AddWithValue("?", CStr(ANetPPT))
            cmd2.Parameters.AddWithValue("?", CStr(BonLoy))
            ' The last two cells take the text as this year's branch left it, which is how the
            ' carried figures reach the row.
            cmd2.Parameters.AddWithValue("?", txtMoneyBack.Text)
            cmd2.Parameters.AddWithValue("?", txtRev.Text)
            ' Each row is executed on its own with no transaction here, so a failure in year n
            ' leaves years 1 to n−1 inserted.
            cmd2.ExecuteNonQuery()
            objcon2.con.Close()
            ' Stepping by one ensures each non-payout year's Else runs before the next payout
            ' year, which the carrying logic above relies on.
            yer = yer + 1
        Loop
        ' Reached only after every year inserts without an exception.
        MsgBox("Record Inserted Successfully ...", MsgBoxStyle.Information, "Success")
    End Sub


End Class
