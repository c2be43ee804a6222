Imports smartagents

''' <summary>
''' Prospect Client's Save: one Qdata row per policy year.
''' </summary>
Public Class PresentationTests

    ''' <summary>
    ''' Fills one quotation with sum 100000, tax rate 4.5 and bonus rate 3, saves it through Button1
    ''' and returns every Qdata row; the save must report success before the rows are read.
    ''' </summary>
    Private Shared Function Save(ByVal plan As String, ByVal term As String, ByVal ppt As String, ByVal mode As String, ByVal premium As String, Optional ByVal age As String = "30") As List(Of Object())
        Dim form As New frmPresentation
        form.Show()
        Part(form, "txtQuotNo").Text = "Q1"
        Part(form, "cmbPlan_No").Text = plan
        Part(form, "txtTerm").Text = term
        Part(form, "cmbPPT").Text = ppt
        Part(form, "cmbMode").Text = mode
        Part(form, "txtPremium").Text = premium
        Part(form, "txtSA").Text = "100000"
        Part(form, "txtAge").Text = age
        Part(form, "txtTaxRate").Text = "4.5"
        Part(form, "txtBonRate").Text = "3"
        Part(form, "Button1").PerformClick()
        form.Dispose()
        Assert.Equal({"Record Inserted Successfully ..."}, Boxes)
        ' Yer holds text, as the "1" in the first row shows, so the cast keeps year 10 after year
        ' 9 instead of after year 1.
        Return Rows("select * from Qdata order by cast(Yer as integer)")
    End Function

    <Fact>
    Public Sub SaveWritesEachPolicyYearWithMoneyBackAndItsReinvestment()
        Run(Sub()
                Dim years = Save("75", "20", "20", "Yearly", "5000")
                Assert.Equal(20, years.Count)
                Assert.Equal(Date.Today.AddYears(1), CDate(years(0)(2)).Date)
                Assert.Equal(New Object() {"Q1", "1"}, years(0).Take(2).ToArray())
                ' Year one at age 30: age 31, premium 5000, tax 225 (4.5% of 5000), net 4775 (5000
                ' − 225), 5150 (5000 raised by the 3% bonus rate), then 0 money back and 0
                ' reinvested.
                Assert.Equal(New Object() {"31", "5000", "225", "4775", "5150", "0", "0"}, years(0).Skip(3).ToArray())
                ' Plan 75 pays 20% of the 100000 sum in years 5 and 10 and 40% in year 20; year 6
                ' pays nothing.
                Assert.Equal("20000", years(4)(8))
                Assert.Equal("0", years(5)(8))
                Assert.Equal("20000", years(9)(8))
                ' Year 10 holds the year-5 instalment grown at 8% a year for five years, 20000 ×
                ' 1.08^5 = 29386.56; year 15 then holds (29386.56 + 20000) × 1.08^5 = 72565.06.
                Assert.Equal(29386.56, CDbl(years(9)(9)), 2)
                Assert.Equal("40000", years(19)(8))
                ' Each later instalment joins the reinvested total and grows with it.
                Assert.Equal(72565.06, CDbl(years(14)(9)), 2)
                Assert.Equal(165395.01, CDbl(years(19)(9)), 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub ModeAnnualisesThePremiumUntilThePremiumPayingTermEndsAndUnlistedPlansPayNoMoneyBack()
        Run(Sub()
                Dim years = Save("14", "10", "5", "Monthly", "1000")
                Assert.Equal(10, years.Count)
                ' Year 5 is the last paying year: 1000 × 12 = 12000, tax 540 (4.5%), net 11460 and
                ' 12360 with the 3% bonus; from year 6 on, every money column is 0.
                Assert.Equal(New Object() {"12000", "540", "11460", "12360", "0", "0"}, years(4).Skip(4).ToArray())
                Assert.Equal(New Object() {"0", "0", "0", "0", "0", "0"}, years(5).Skip(4).ToArray())
                ' Plan 14 pays no money back, so column 8 stays 0 in all ten years.
                Assert.All(years, Sub(year) Assert.Equal("0", year(8)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Plan159PaysByTheInsuredsAge()
        Run(Sub()
                ' Plan 159 with the insured aged 16: year 2 shows age 18 and pays 20000, year 3
                ' pays nothing, year 6 pays 30000 and year 10 pays 7500.
                Dim years = Save("159", "12", "12", "Yearly", "5000", "16")
                Assert.Equal("18", years(1)(3))
                Assert.Equal("20000", years(1)(8))
                Assert.Equal("0", years(2)(8))
                Assert.Equal("30000", years(5)(8))
                Assert.Equal("7500", years(9)(8))
            End Sub)
    End Sub
End Class
