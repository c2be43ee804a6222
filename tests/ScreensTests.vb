Imports smartagents

''' <summary>
''' Branch, Report Footer, Premium Submission by Agent and the Surrender/Loan Calculator.
''' </summary>
Public Class ScreensTests

    ''' <summary>
    ''' The Branch boxes in the table's column order; Skip(1) leaves out the ID and Substring(3)
    ''' drops "txt", so each value typed in names its own column, such as "Phone 1".
    ''' </summary>
    Private Shared ReadOnly BranchBoxes As String() = {"txtBranch_ID", "txtBranch_Manager", "txtFront_Office", "txtAddress1", "txtAddress2", "txtAddress3", "txtPhone", "txtDivision"}

    <Fact>
    Public Sub BranchSavesAnUnknownCodeAndUpdatesAKnownOne()
        Run(Sub()
                Dim form As New frmBranch
                form.Show()
                Part(form, "txtBranch_ID").Text = "B7"
                ' Button3 looks the code up; an unknown code turns Button1 into an enabled Save.
                Part(form, "Button3").PerformClick()
                Assert.Equal("Save", Part(form, "Button1").Text)
                Assert.True(Part(form, "Button1").Enabled)
                For Each box In BranchBoxes.Skip(1)
                    Part(form, box).Text = box.Substring(3) & " 1"
                Next
                ' Saving inserts the row in column order, then clears the boxes and disables
                ' Button1 until the next lookup.
                Part(form, "Button1").PerformClick()
                Assert.Equal(New Object() {"B7", "Branch_Manager 1", "Front_Office 1", "Address1 1", "Address2 1", "Address3 1", "Phone 1", "Division 1"}, Rows("select * from Branch").Single())
                Assert.Equal("", Part(form, "txtDivision").Text)
                Assert.False(Part(form, "Button1").Enabled)

                Part(form, "txtBranch_ID").Text = "B7"
                ' Looking up the now-known B7 switches Button1 to Update and reloads the saved
                ' values.
                Part(form, "Button3").PerformClick()
                Assert.Equal("Update", Part(form, "Button1").Text)
                Assert.Equal("Division 1", Part(form, "txtDivision").Text)
                Part(form, "txtPhone").Text = "2345"
                ' Update writes the changed phone into the same row, so Branch still holds a
                ' single row.
                Part(form, "Button1").PerformClick()
                Assert.Equal("2345", Rows("select Phone from Branch").Single()(0))
                Assert.Equal({"Record Inserted Successfully ...", "Record Updated Successfully ..."}, Boxes)

                ' Button2 closes the form, and closing a shown form disposes it.
                Part(form, "Button2").PerformClick()
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub BranchShowsPlaceholdersForEmptyColumnsAndUpdateKeepsThemEmpty()
        Run(Sub()
                ' Only the ID column is filled; every other column is null.
                Exec("insert into Branch (Branch_ID) values ('B8')")
                Dim form As New frmBranch
                form.Show()
                Part(form, "txtBranch_ID").Text = "B8"
                ' Each null column appears as the "No Record" placeholder, and the ID box is
                ' locked.
                Part(form, "Button3").PerformClick()
                For Each box In BranchBoxes.Skip(1)
                    Assert.Equal("No Record", Part(form, box).Text)
                Next
                Assert.False(Part(form, "txtBranch_ID").Enabled)
                Part(form, "txtPhone").Text = "2345"
                ' Update turns the placeholders back into nulls and stores only the changed phone.
                Part(form, "Button1").PerformClick()
                Assert.Equal(New Object() {"B8", DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, "2345", DBNull.Value}, Rows("select * from Branch").Single())
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportFooterShowsAndSavesTheFooter()
        Run(Sub()
                ' Foot must already hold exactly one row, since this update and the later Single()
                ' both depend on it.
                Exec("update Foot set Footer='Old footer'")
                Dim form As New frmReportFooter
                form.Show()
                ' The footer is loaded as soon as the form is shown.
                Assert.Equal("Old footer", Part(form, "txtReport").Text)
                Part(form, "txtReport").Text = "Insurance is the subject matter of solicitation"
                ' Saving stores the new text, reports the update and closes the form.
                Part(form, "Button1").PerformClick()
                Assert.Equal("Insurance is the subject matter of solicitation", Rows("select Footer from Foot").Single()(0))
                Assert.Equal({"Record Updated Successfully ..."}, Boxes)
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub PremiumSubmissionLoadsAPolicyAndSavesItsSubmission()
        Run(Sub()
                ' P2 carries full details, while P1 has only a number and a name.
                Exec("insert into Customers (policy_no, short_name, doc, plan, term, mode, instl_prem, agent_code) values ('P2', 'Anil', ?, 14, 20, 'Yearly', 5000, 'A100')", Day(New Date(2015, 3, 28)))
                Exec("insert into Customers (policy_no, short_name) values ('P1', 'Ravi')")
                Dim form As New frmPremiumSubmission
                form.Show()
                ' Both policies are listed, and P1 comes first even though it was inserted after
                ' P2.
                Assert.Equal(2, Part(form, "cmbSlectPolicy").Items.Count)
                Assert.Equal("P1", Part(form, "cmbSlectPolicy").Text)
                Part(form, "cmbSlectPolicy").Text = "P2"
                ' Button3 loads P2's name, issue date and instalment premium.
                Part(form, "Button3").PerformClick()
                Assert.Equal("Anil", Part(form, "txtClient_Name").Text)
                Assert.Equal(New Date(2015, 3, 28), Part(form, "dtpIssue_Date").Value.Date)
                Assert.Equal("5000", Part(form, "txtPremium_Amount").Text)
                Part(form, "cmbPaymenType").Text = "Cheque"
                Part(form, "txtCDNo").Text = "112233"
                ' Save writes a Submission row; the asserted columns hold policy, name, plan,
                ' term, mode, premium, agent, payment type and cheque number.
                Part(form, "Button1").PerformClick()
                Dim saved = Rows("select * from Submission").Single()
                Assert.Equal(New Object() {"P2", "Anil"}, saved.Take(2).ToArray())
                Assert.Equal(New Object() {"14", "20", "Yearly", "5000", "A100"}, saved.Skip(3).Take(5).ToArray())
                Assert.Equal(New Object() {"Cheque", "112233"}, saved.Skip(9).ToArray())
                Assert.Equal({"Record Inserted Successfully ..."}, Boxes)
                ' After saving, the details are cleared and the payment type returns to its
                ' "Select" placeholder.
                Assert.Equal("", Part(form, "txtClient_Name").Text)
                Assert.Equal("Select", Part(form, "cmbPaymenType").Text)

                ' A policy with no record clears the details that the one before it loaded.
                Part(form, "cmbSlectPolicy").Text = "P2"
                Part(form, "Button3").PerformClick()
                Part(form, "cmbSlectPolicy").Text = "P9"
                ' P9 has no record, so the name goes blank and the premium shows 0 instead of
                ' keeping P2's 5000.
                Part(form, "Button3").PerformClick()
                Assert.Equal("", Part(form, "txtClient_Name").Text)
                Assert.Equal("0", Part(form, "txtPremium_Amount").Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub SurrenderCalculatorGivesPaidupSurrenderAndLoanValues()
        Run(Sub()
                Exec("insert into Plans (Plan_No, Plan_Name) values (14, 'Endowment')")
                Exec("insert into Clients values ('C1', 'Endowment', 14, 20, 100000, ?)", Day(New Date(2010, 5, 10)))
                ' BonusChart's six rates are chosen by sum band and issue month; for sum 100000
                ' with issue month 5 the rate is the last one, 40. SVChart gives 30 for 10 paid
                ' years of a 20-year term.
                Exec("insert into BonusChart values ('Endowment', 10, 1, 2, 3, 4, 5, 40)")
                Exec("insert into SVChart values (10, 20, 30)")
                Dim form As New frmPaidupLoanSurrenderCalculator
                form.Show()
                Assert.Equal("C1", Part(form, "cmbClient_ID").Text)
                Assert.Equal("Endowment", Part(form, "cmbPlan_Name").Text)
                ' Button1 loads the selected client's plan number, term, sum and issue date;
                ' txtMonth shows that date's month number, 5.
                Part(form, "Button1").PerformClick()
                Assert.Equal("14", Part(form, "txtPlan_No").Text)
                Assert.Equal("20", Part(form, "cmbTerm").Text)
                Assert.Equal("100000", Part(form, "txtSA").Text)
                Assert.Equal("5", Part(form, "txtMonth").Text)
                Part(form, "cmbPremiumYears").Text = "10"
                ' Worked: 100000 × 10/20 = 50000, plus 40 per thousand of 100000 = 4000, gives
                ' paid-up 54000; 30% of 54000 is the surrender 16200, and 90% of that is the loan
                ' 14580.
                Part(form, "Button2").PerformClick()
                Assert.Equal("54000", Part(form, "txtRPaidup").Text)
                Assert.Equal("16200", Part(form, "txtRSurrender").Text)
                Assert.Equal("14580", Part(form, "txtRLoan").Text)
                Assert.Empty(Boxes)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub SurrenderCalculatorCopesWithMissingValues()
        Run(Sub()
                Exec("insert into Plans (Plan_No, Plan_Name) values (14, 'Endowment')")
                ' No issue date is given, so that column is null.
                Exec("insert into Clients (Client_ID, Plan_Name, Plan_No, Term, SA) values ('C1', 'Endowment', 14, 20, 100000)")
                ' Both month rates of the 100000 band are 40 here, so the result does not depend
                ' on today's month.
                Exec("insert into BonusChart values ('Endowment', 10, 1, 2, 3, 4, 40, 40)")
                Exec("insert into SVChart values (10, 20, 30)")
                Dim form As New frmPaidupLoanSurrenderCalculator
                form.Show()
                ' Before any load, cmbPremiumYears still shows "Years", and converting that text
                ' to Double fails with the message checked below.
                Part(form, "Button2").PerformClick()
                Assert.Equal("Conversion from string ""Years"" to type 'Double' is not valid.", Boxes.Last())
                Boxes.Clear()
                ' Loading a client with a null issue date raises no message and leaves the date
                ' picker at today.
                Part(form, "Button1").PerformClick()
                Assert.Empty(Boxes)
                Assert.Equal("100000", Part(form, "txtSA").Text)
                Assert.Equal(Date.Today, Part(form, "dtpIssue_Date").Value.Date)
                Part(form, "cmbPremiumYears").Text = "10"
                Part(form, "Button2").PerformClick()
                ' 10 of 20 years: 50000 plus 40 per thousand of 100000, as before.
                Assert.Equal("54000", Part(form, "txtRPaidup").Text)
                ' No chart rows for 12 years: no bonus and no surrender factor, not the last ones.
                Part(form, "cmbPremiumYears").Text = "12"
                Part(form, "Button2").PerformClick()
                ' 12 of 20 years gives 60000 with no bonus added, and with no SVChart row for 12
                ' years the surrender is 0.
                Assert.Equal("60000", Part(form, "txtRPaidup").Text)
                Assert.Equal("0", Part(form, "txtRSurrender").Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub SurrenderCalculatorTakesTheBonusOfTheSumAssuredsBandAndIssueMonth()
        Run(Sub()
                ' No Clients row is needed: plan name, term and years are typed in, and each pass
                ' sets the sum and month.
                Exec("insert into BonusChart values ('Endowment', 10, 10, 20, 30, 40, 50, 60)")
                Exec("insert into SVChart values (10, 20, 100)")
                Dim form As New frmPaidupLoanSurrenderCalculator
                form.Show()
                Part(form, "cmbPlan_Name").Text = "Endowment"
                Part(form, "cmbTerm").Text = "20"
                Part(form, "cmbPremiumYears").Text = "10"
                ' Each tuple is sum, month and the rate expected: 25000 takes 10 in month 2 and 20
                ' in month 4, 40000 takes 30 in month 1 and 40 in month 12, and 60000 takes 50 in
                ' month 3 and 60 in month 6.
                For Each band In {("25000", "2", 10), ("25000", "4", 20), ("40000", "1", 30), ("40000", "12", 40), ("60000", "3", 50), ("60000", "6", 60)}
                    Part(form, "txtSA").Text = band.Item1
                    Part(form, "txtMonth").Text = band.Item2
                    Part(form, "Button2").PerformClick()
                    ' Expected paid-up is sum × 10/20 plus the rate per thousand; for 25000 in
                    ' month 2 that is 12500 + 10 × 25 = 12750.
                    Assert.Equal(CStr(CLng(band.Item1 / 2 + band.Item3 * band.Item1 / 1000)), Part(form, "txtRPaidup").Text)
                Next
                form.Dispose()
            End Sub)
    End Sub
End Class
