''' <summary>
''' The rules that the form's jobs rest on, a group for each class.
''' </summary>
Public Class RulesTests

    <Fact>
    Public Sub Rates_ListEachTermsTableWithItsPoints()
        Dim objRates As New Rates(30)
        Assert.Equal(16, objRates.getAllRates.Length)
        ' Index 15 is the last of the 16 30-year rates, 7.75% at -2.125 points, and index 12 is
        ' the last of the 15-year table.
        Assert.Equal(7.75, objRates.getAllRates(15))
        Assert.Equal(-2.125, objRates.getLoanPoints(15))

        objRates = New Rates(15)
        Assert.Equal(13, objRates.getAllRates.Length)
        Assert.Equal(7.38, objRates.getAllRates(12))
        Assert.Equal(-1.375, objRates.getLoanPoints(12))
    End Sub

    <Fact>
    Public Sub Rates_RejectOtherTermsAndIndexesOutsideTheTable()
        ' A 20-year term has no table, so the constructor throws with code ERROR 001.
        Dim ex As DataException = Assert.Throws(Of DataException)(Function() New Rates(20))
        Assert.StartsWith("ERROR 001", ex.Message)
        ' One past the end of either table throws rather than returning points.
        Assert.Throws(Of IndexOutOfRangeException)(Function() New Rates(30).getLoanPoints(16))
        Assert.Throws(Of IndexOutOfRangeException)(Function() New Rates(15).getLoanPoints(13))
    End Sub

    <Fact>
    Public Sub Loan_RejectsDownPaymentAbovePriceAndRateOfZero()
        ' A down payment one above the price gives ERROR 002, and a rate of 0 gives ERROR 003.
        Dim ex As DataException = Assert.Throws(Of DataException)(Function() New clsLoan(200000, 200001, 1, 6, 30))
        Assert.StartsWith("ERROR 002", ex.Message)
        ex = Assert.Throws(Of DataException)(Function() New clsLoan(200000, 40000, 1, 0, 30))
        Assert.StartsWith("ERROR 003", ex.Message)
    End Sub

    <Fact>
    Public Sub Loan_AllowsDownPaymentEqualToPrice()
        ' A down payment equal to the price is allowed; nothing is borrowed, so there is no
        ' insurance either.
        Dim oLoan As New clsLoan(200000, 200000, 1, 6, 30)
        Assert.Equal(0.0, CDbl(oLoan.LoanAmount))
        Assert.Equal(0.0, CDbl(oLoan.MortgageInsurance))
    End Sub

    <Fact>
    Public Sub Loan_ChargesMortgageInsuranceOnlyBelowTwentyPercentDown()
        ' 39999 is just under 20% of 200000, so insurance is 0.5% a year of the loan over 12
        ' months; at exactly 40000 it drops to 0.
        Dim oLoan As New clsLoan(200000, 39999, 1, 6, 30)
        Assert.Equal(oLoan.LoanAmount * 0.005 / 12, CDbl(oLoan.MortgageInsurance), 6)
        Assert.Equal(0.0, CDbl(New clsLoan(200000, 40000, 1, 6, 30).MortgageInsurance))
    End Sub

    <Fact>
    Public Sub Costs_AddFeesPrepaidInterestAndDownPayment()
        Dim oCosts As New clsCosts(161600, 6)
        ' The origination fee is 1% of the loan, and prepaid interest is one month at 6%, 161600 ×
        ' 0.06 / 12 = 808; the total adds a fixed 2316 and the down payment.
        Assert.Equal(1616.0, CDbl(oCosts.LoanOriginationFee), 6)
        Assert.Equal(808.0, CDbl(oCosts.PrepaidInterest), 6)
        Assert.Equal(2316 + 40000 + 1616 + 808, oCosts.calcTotalClosingCosts(40000), 6)
    End Sub

    <Fact>
    Public Sub Property_SpreadsTaxesAndInsuranceMonthlyAndAddsFlatBills()
        Dim oProperty As New clsProperty(200000)
        ' Yearly taxes of 1.18% and insurance of 0.34% of 200000 are split over 12 months, and
        ' bills add a flat 23.50 and 45.
        Assert.Equal(196.6667, oProperty.calcPropertyTaxes, 4)
        Assert.Equal(56.6667, oProperty.calcHomeInsurance, 4)
        Assert.Equal(56.6667 + 23.5 + 45, oProperty.calcTotalBills, 4)
    End Sub

End Class
