Imports smartagents

''' <summary>
''' New Client's premium: "C" looks the rates up, works out B and the accident figure, then the
''' premium by mode.
''' </summary>
Public Class NewClientTests

    ''' <summary>
    ''' Plan 75 at age 30 for 20 years: factor 50; yearly rebate 2%, half-yearly 1%; B is 1, 3 or 4
    ''' per thousand by the sum assured's band.
    ''' </summary>
    Private Shared Function Client(ByVal plan As String, ByVal sumAssured As String, ByVal mode As String) As frmNewClient
        ' Plan 162's Plans row holds only zeros, leaving its accident figure to the Acc_162 row;
        ' no rows at all are made for plan 14, which the missing-rates test relies on.
        Exec("insert into RateChart values (75, 30, 20, 50)")
        Exec("insert into RateChart values (162, 30, 20, 40)")
        Exec("insert into Plans values (75, 'Money Back', 2, 1, 1, 3, 4)")
        Exec("insert into Plans values (162, 'Term Plan', 0, 0, 0, 0, 0)")
        Exec("insert into Acc_162 values (20, 15, 1.5)")
        ' The form is shown before its boxes are filled, and the plan goes in before age and term
        ' because the age and term TextChanged handlers call Faktors as soon as age has text.
        Dim form As New frmNewClient
        form.Show()
        Part(form, "cmbPlan_No").Text = plan
        Part(form, "txtAge").Text = "30"
        Part(form, "cmbTerm").Text = "20"
        Part(form, "cmbPPT").Text = "15"
        Part(form, "txtSA").Text = sumAssured
        Part(form, "cmbMode").Text = mode
        Return form
    End Function

    ''' <summary>
    ''' Button7 is the button with a Handles clause, and it calls Faktors before validating, so each
    ''' call gives a premium from the boxes as they stand now.
    ''' </summary>
    Private Shared Function Premium(ByVal form As frmNewClient) As String
        Part(form, "Button7").PerformClick()
        Return Part(form, "txtPremium").Text
    End Function

    ''' <summary>
    ''' With factor 50, yearly rebate 2, B of 3 for the 100000 band and accident figure 100, the
    ''' yearly premium comes to 4700, and no message is shown.
    ''' </summary>
    <Fact>
    Public Sub CalculatesTheYearlyPremiumFromThePlansRates()
        Run(Sub()
                Dim form = Client("75", "100000", "Y")
                Assert.Equal("4700", Premium(form))
                Assert.Equal("50", Part(form, "txtMainFactors").Text)
                Assert.Equal("2", Part(form, "txtYRebate").Text)
                Assert.Equal("100", Part(form, "txtAccidentFigure").Text)
                Assert.Empty(Boxes)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub EachModeDividesTheYearlyPremiumItsOwnWay()
        Run(Sub()
                Dim form = Client("75", "100000", "H")
                Assert.Equal("2375", Premium(form))
                ' Only the mode changes between clicks, so each figure comes from the same age 30,
                ' term 20 and sum 100000: H 2375, Q 1200, M 420, SSS 400, S 4800.
                For Each mode In {("Q", "1200"), ("M", "420"), ("SSS", "400"), ("S", "4800")}
                    Part(form, "cmbMode").Text = mode.Item1
                    Assert.Equal(mode.Item2, Premium(form))
                Next
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub LargeSumRebateFollowsTheSumAssuredBand()
        Run(Sub()
                Dim form = Client("75", "50000", "Y")
                ' Each band edge is tested on both sides: 50000 still takes 1 while 50001 already
                ' takes 3, and 100000 still takes 3 while 100001 takes 4, so each band includes
                ' its upper limit.
                For Each band In {("50000", "1"), ("50001", "3"), ("100000", "3"), ("100001", "4")}
                    Part(form, "txtSA").Text = band.Item1
                    Premium(form)
                    Assert.Equal(band.Item2, Part(form, "txtB").Text)
                Next
                form.Dispose()
            End Sub)
    End Sub

    ''' <summary>
    ''' Plan 162 reaches 4150 with factor 40; that equals 40 per thousand of 100000 (4000) plus the
    ''' accident figure of 150, which is the Acc_162 row's 1.5 per thousand of 100000.
    ''' </summary>
    <Fact>
    Public Sub AccidentFigureOfPlan162ComesFromItsTable()
        Run(Sub()
                Dim form = Client("162", "100000", "Y")
                Assert.Equal("4150", Premium(form))
                Assert.Equal("150", Part(form, "txtAccidentFigure").Text)
                Assert.Empty(Boxes)
                form.Dispose()
            End Sub)
    End Sub

    ''' <summary>
    ''' Plan 14 has no RateChart or Plans rows, so converting an empty string to Double fails and
    ''' Button7's Catch shows that exception text as the only message.
    ''' </summary>
    <Fact>
    Public Sub APlanWithNoRatesShowsTheError()
        Run(Sub()
                Dim form = Client("14", "100000", "Y")
                Premium(form)
                Assert.Equal({"Conversion from string """" to type 'Double' is not valid."}, Boxes)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusAndPolicyTypeGiveTheirCodes()
        Run(Sub()
                Dim form = Client("75", "100000", "Y")
                Part(form, "cmbStatus").Text = "Lapse"
                Assert.Equal("41", Part(form, "TextBox1").Text)
                ' An unknown status keeps the last code 41 and shows nothing, whereas an unknown
                ' policy type below keeps "S" but does raise "Invalid Policy Type!".
                Part(form, "cmbStatus").Text = "Unknown"
                Assert.Equal("41", Part(form, "TextBox1").Text)
                Part(form, "cmbPolicyType").Text = "SSS"
                Assert.Equal("S", Part(form, "TextBox2").Text)
                Assert.Empty(Boxes)
                Part(form, "cmbPolicyType").Text = "Group"
                Assert.Equal("S", Part(form, "TextBox2").Text)
                Assert.Equal({"Invalid Policy Type!"}, Boxes)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankAgeSumAssuredOrTermAsksForTheData()
        Run(Sub()
                Dim form = Client("75", "100000", "Y")
                Part(form, "txtAge").Text = ""
                ' txtPremium is blanked first, so an empty result shows that no premium was worked
                ' out, not just that an old one stayed.
                Part(form, "txtPremium").Text = ""
                Assert.Equal("", Premium(form))
                Assert.Equal({"Please fill data properly"}, Boxes)
                Part(form, "txtAge").Text = "30"
                ' Sum assured and term are each blanked in turn while the other fields stay valid,
                ' then restored, so each check is tested alone; the messages are cleared between
                ' rounds.
                For Each box In {"txtSA", "cmbTerm"}
                    Dim kept = Part(form, box).Text
                    Part(form, box).Text = ""
                    Boxes.Clear()
                    Assert.Equal("", Premium(form))
                    Assert.Equal({"Please fill data properly"}, Boxes)
                    Part(form, box).Text = kept
                Next
                form.Dispose()
            End Sub)
    End Sub
End Class
