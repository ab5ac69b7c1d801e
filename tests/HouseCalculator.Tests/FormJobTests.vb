''' <summary>
''' One test a job, through the form as the program shows it. Needs a display (xvfb-run) and
''' Error.gif in the working directory, both as the README starts the program.
''' </summary>
Public Class FormJobTests

    Private Function showForm() As frmHouseCalculator
        ' Currency labels and the typed figures are read under the thread culture, so en-US is
        ' fixed before the form is built; on other cultures the expected strings such as
        ' "$40,000.00" would not match.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim frm As New frmHouseCalculator
        ' Show creates the window, so tab changes and selection events run as they do for a user,
        ' and each test disposes its form through Using.
        frm.Show()
        Return frm
    End Function

    ' Own figures: a 320000 house with 12.5% down and the 6.25% rate at 1 point.
    Private Sub enterOwnData(ByVal frm As frmHouseCalculator)
        frm.txtHousePrice.Text = "320000"
        frm.txtDownPayment.Text = "40000"
        frm.txtEstdAppreciation.Text = "4"
        frm.txtRentCost.Text = "1500"
        ' Index 3 of the 30-year list is the 6.25% rate; the form starts on the 30-year term, as
        ' the start test shows.
        frm.cboRate.SelectedIndex = 3
        frm.txtOpportunityCost.Text = "6"
        frm.txtFederalTaxRate.Text = "28"
        frm.txtStateTaxRate.Text = "5"
    End Sub

    <Fact>
    Public Sub Start_ListsThirtyYearRatesWithFirstSelected()
        Using frm As frmHouseCalculator = showForm()
            Assert.Equal(16, frm.cboRate.Items.Count)
            Assert.Equal(0, frm.cboRate.SelectedIndex)
            ' Index 0 of the 30-year table is 5.88%, and its 2.75 points fill the points box as
            ' soon as the form opens.
            Assert.Equal("5.88", frm.cboRate.Text)
            Assert.Equal("2.75", frm.txtLoanPoints.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoanTerm_SwitchesRateListAndYearsSlider()
        Using frm As frmHouseCalculator = showForm()
            ' Checking a term button reloads the rate list, caps the years slider at the term and
            ' refills the points box, which shows 1.625 for 15 years.
            frm.rad15.Checked = True
            Assert.Equal(13, frm.cboRate.Items.Count)
            Assert.Equal(15, frm.TrackBar.Maximum)
            Assert.Equal("1.625", frm.txtLoanPoints.Text)

            frm.rad30.Checked = True
            Assert.Equal(16, frm.cboRate.Items.Count)
            Assert.Equal(30, frm.TrackBar.Maximum)
            Assert.Equal("2.75", frm.txtLoanPoints.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RateChoice_ShowsThatRatesPoints()
        Using frm As frmHouseCalculator = showForm()
            frm.cboRate.SelectedIndex = 4
            Assert.Equal("0.625", frm.txtLoanPoints.Text)

            ' Points fall as the 30-year rate rises: 6.63 takes 0, 6.75 a negative figure.
            frm.cboRate.SelectedIndex = 7
            Assert.Equal("6.75", frm.cboRate.Text)
            Assert.Equal("-0.625", frm.txtLoanPoints.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CostEstimates_ShowClosingCostsLoanPitiAndBills()
        Using frm As frmHouseCalculator = showForm()
            enterOwnData(frm)
            ' Selecting the second tab makes the form compute its figures from the entered fields.
            frm.tcMain.SelectedIndex = 1

            Assert.Equal(1, frm.tcMain.SelectedIndex)
            Assert.Equal("$40,000.00", frm.lblDownPayment.Text)
            ' Worked figures: the loan is the 280000 borrowed plus a 1% funding fee of 2800, so
            ' 282800; the origination fee is 1% of that, 2828; prepaid interest is one month at
            ' 6.25%, 282800 × 0.0625 / 12 = 1472.92.
            Assert.Equal("$2,828.00", frm.lblLoanOriginationFee.Text)
            Assert.Equal("$300.00", frm.lblAppraisalFee.Text)
            Assert.Equal("$1,472.92", frm.lblPrepaidInterest.Text)
            ' 46616.92 = 40000 + 2828 + 1472.92 + the fixed 2316 that the costs test also adds.
            Assert.Equal("$46,616.92", frm.lblTotalClosingCosts.Text)
            Assert.Equal("$2,800.00", frm.lblFundingFee.Text)
            Assert.Equal("$282,800.00", frm.lblLoanAmount.Text)
            Assert.Equal("$1,741.25", frm.lblPaymentAndInterest.Text)
            Assert.Equal("$314.67", frm.lblPropertyTaxes.Text)
            ' Down is 12.5%, under 20%, so insurance is charged: 282800 × 0.005 / 12 = 117.83;
            ' PITI adds it to 1741.25 and 314.67 for 2173.75.
            Assert.Equal("$117.83", frm.lblMortgageInsurance.Text)
            Assert.Equal("$2,173.75", frm.lblTotalPITI.Text)
            Assert.Equal("$90.67", frm.lblHomeInsurance.Text)
            ' Bills are the 90.67 of insurance plus the flat 23.50 and 45 from the property test:
            ' 159.17.
            Assert.Equal("$159.17", frm.lblTotalBills.Text)
            ' No image on the message label means no error was shown.
            Assert.Null(frm.lblMessage.Image)
        End Using
    End Sub

    <Fact>
    Public Sub Analysis_ShowsBenefitsCostsAndMonthlyGainLoss()
        Using frm As frmHouseCalculator = showForm()
            enterOwnData(frm)
            frm.tcMain.SelectedIndex = 2

            ' 1066.67 is one month of 4% yearly growth on 320000.
            Assert.Equal("$1,066.67", frm.lblHouseAppreciation.Text)
            Assert.Equal("$314.90", frm.lblTaxSavings.Text)
            Assert.Equal("$1,500.00", frm.lblRentExpense.Text)
            Assert.Equal("$268.33", frm.lblEquityAppreciation.Text)
            ' The total sums the four lines above: 1066.67 + 314.90 + 1500 + 268.33.
            Assert.Equal("$3,149.90", frm.lblTotalBenefits.Text)
            Assert.Equal("$2,173.75", frm.lblPITI.Text)
            Assert.Equal("$159.17", frm.lblMonthlyBills.Text)
            ' 233.08 is one month of 6% yearly on the 46616.92 closing costs.
            Assert.Equal("$233.08", frm.lblOpportunityCostDP.Text)
            Assert.Equal("$2.59", frm.lblOpportunityCostMP.Text)
            Assert.Equal("$80.00", frm.lblMaintenance.Text)
            ' 2648.59 = 2173.75 + 159.17 + 233.08 + 2.59 + 80, and the gain is 3149.90 − 2648.59 =
            ' 501.31.
            Assert.Equal("$2,648.59", frm.lblTotalCosts.Text)
            Assert.Equal("$501.31", frm.lblMontlyGainLoss.Text)
        End Using
    End Sub

    <Fact>
    Public Sub YearsToKeep_MultipliesMonthlyGainLossOut()
        Using frm As frmHouseCalculator = showForm()
            enterOwnData(frm)
            frm.tcMain.SelectedIndex = 2

            ' A user's move sets the value and then raises Scroll.
            frm.TrackBar.Value = 10
            ' OnScroll is protected, so reflection raises Scroll from outside; setting Value alone
            ' raises only ValueChanged.
            GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(frm.TrackBar, New Object() {EventArgs.Empty})

            Assert.Equal("Years to keep this house: 10", frm.lblTrackBarValue.Text)
            ' The total is 120 months of the monthly figure before rounding, about 501.3112;
            ' multiplying the shown 501.31 would give 60157.20 instead.
            Assert.Equal("$60,157.34", frm.lblCumulativeGainLoss.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BadEntry_ShowsMessageAndReturnsToStepOne()
        Using frm As frmHouseCalculator = showForm()
            frm.txtHousePrice.Text = "abc"
            frm.tcMain.SelectedIndex = 1
            ' DoEvents lets queued messages run before the asserts, so a switch back to the first
            ' tab that the form posts has taken place.
            Application.DoEvents()
            Assert.Contains("abc", frm.lblMessage.Text)
            Assert.NotNull(frm.lblMessage.Image)
            ' A bad entry sends the user back to the data tab instead of the chosen one.
            Assert.Equal(0, frm.tcMain.SelectedIndex)
            Assert.True(frm.tpEnterYourData.Visible)

            frm.txtHousePrice.Text = "90000"
            frm.tcMain.SelectedIndex = 2
            Application.DoEvents()
            ' ERROR 002 matches the loan's error for a down payment above the price, so 90000 is a
            ' price the form's starting down payment exceeds.
            Assert.StartsWith("ERROR 002", frm.lblMessage.Text)
            Assert.Equal(0, frm.tcMain.SelectedIndex)
            Assert.True(frm.tpEnterYourData.Visible)
        End Using
    End Sub

End Class
