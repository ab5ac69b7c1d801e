Option Explicit On

Public Class frmHouseCalculator

    'objects
    Dim objRates As Rates

    'module level variables
    Dim mintHousePrice As Integer = 0
    Dim mintDownPayment As Integer = 0
    Dim mintRentCost As Integer = 0
    Dim mintLoanYears As Integer = 30
    Dim mdblAppreciationRate As Double = 0
    Dim mdblLoanInterestRate As Double = 0
    Dim mdblOpportunityCost As Double = 0
    Dim mdblFederalTaxRate As Double = 0
    Dim mdblStateTaxRate As Double = 0
    Dim mdblPropertyTaxes As Double = 0
    Dim mdblTotalPITI As Double = 0
    Dim mdblTotalBills As Double = 0
    Dim mdblTotalClosingCosts As Double = 0
    Dim mdblTotalBenefits As Double = 0
    Dim mdblTotalCosts As Double = 0
    Dim mdblPaymentAndInterest As Double = 0
    Dim mdblLoanPoints As Double = 0
    Dim mdblLoanAmount As Double = 0

    Dim oLoan As clsLoan
    Dim oCosts As clsCosts
    Dim oProperty As clsProperty


    ''' <summary>
    ''' Entering this tab rebuilds the loan, cost and property objects before the analysis, because
    ''' displayAnalysisAndResults reads them; any bad entry sends the user back to the data tab with
    ''' the message.
    ''' </summary>
    Private Sub tpAnalysisAndResults_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpAnalysisAndResults.Enter
        Try
            convertEnteredData()
            displayCostEstimates()
            displayAnalysisAndResults()
        Catch ex As Exception
            lblMessage.Text = ex.Message
            If lblMessage.Image IsNot Nothing Then lblMessage.Image.Dispose()
            ' The relative path is resolved against the working directory, so the image must sit
            ' beside the running program.
            lblMessage.Image = Image.FromFile("Error.gif")
            BeginInvoke(New Action(Of Integer)(AddressOf tcMain.SelectTab), 0)
        End Try
    End Sub

    Private Sub tpCostEstimates_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpCostEstimates.Enter
        Try
            convertEnteredData()
            displayCostEstimates()
        Catch ex As Exception
            lblMessage.Text = ex.Message
            If lblMessage.Image IsNot Nothing Then lblMessage.Image.Dispose()
            lblMessage.Image = Image.FromFile("Error.gif")
            BeginInvoke(New Action(Of Integer)(AddressOf tcMain.SelectTab), 0)
        End Try
    End Sub

    ''' <summary>
    ''' Only the year count changes here, so the objects from the last successful tab entry are
    ''' reused and the text boxes are not reread.
    ''' </summary>
    Private Sub TrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar.Scroll
        lblTrackBarValue.Text = "Years to keep this house: " & TrackBar.Value.ToString
        displayAnalysisAndResults()
    End Sub

    ''' <summary>
    ''' populateComboBox must run first because it creates objRates, which findLoanPoints reads.
    ''' </summary>
    Private Sub frmHouseCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'add interest rates to the combo box
        populateComboBox()

        'if the user selects 15 or 30 year loan, populate combobox
        'also: if the user selects  an interest rate from the combobox,
        'find the interest rates and loan points
        findLoanPoints()

    End Sub

    ''' <summary>
    ''' The selected index is used into the Rates built for the current loan years, so the combo box
    ''' and objRates must come from the same Rates instance.
    ''' </summary>
    Private Sub findLoanPoints()
        txtLoanPoints.Text = CStr(objRates.getLoanPoints(cboRate.SelectedIndex))
    End Sub

    ''' <summary>
    ''' Call only after mintLoanYears is set, since the Rates object is built from it; selecting
    ''' item 0 after Clear raises SelectedIndexChanged, which fills the loan points.
    ''' </summary>
    Private Sub populateComboBox()
        'if the 15 or 30 year radiobutton is selected,
        'populate combobox and grab interest rate
        'clear comboBox first
        cboRate.Items.Clear()

        'create an instance of the rates object
        objRates = New Rates(mintLoanYears) 'this constructs the rates object

        'add interest rates to the combo box
        Dim dblRates() As Double = objRates.getAllRates

        'populate combobox and select the first entry
        For i As Integer = 0 To dblRates.Length - 1
            cboRate.Items.Add(dblRates(i))
        Next
        'after adding elements to the combo box, select the first item from the list
        cboRate.SelectedIndex = 0
    End Sub

    Private Sub cboRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRate.SelectedIndexChanged
        findLoanPoints()
    End Sub

    Private Sub rad30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad30.CheckedChanged
        mintLoanYears = 30
        populateComboBox()
        findLoanPoints()
        ' Keeps the years-held slider within the loan term.
        TrackBar.Maximum = 30
    End Sub

    Private Sub rad15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad15.CheckedChanged
        mintLoanYears = 15
        populateComboBox()
        findLoanPoints()
        TrackBar.Maximum = 15
    End Sub

    ''' <summary>
    ''' CInt and CDbl throw on empty, non-numeric or out-of-range text, and the tab Enter handlers
    ''' catch this; CInt also rounds any decimals. The rate is read from the combo box text, so a
    ''' typed rate is used while the points still follow the selected index.
    ''' </summary>
    Private Sub convertEnteredData()
        'convert number fields and set module level variables
        mintHousePrice = CInt(txtHousePrice.Text)
        mintDownPayment = CInt(txtDownPayment.Text)
        mdblAppreciationRate = CDbl(txtEstdAppreciation.Text)
        mintRentCost = CInt(txtRentCost.Text)
        mdblLoanInterestRate = CDbl(cboRate.Text)
        mdblLoanPoints = CDbl(txtLoanPoints.Text)
        mdblOpportunityCost = CDbl(txtOpportunityCost.Text)
        mdblFederalTaxRate = CDbl(txtFederalTaxRate.Text)
        mdblStateTaxRate = CDbl(txtStateTaxRate.Text)
    End Sub

    Private Sub displayCostEstimates()
        '---Calculate and display values
        ' create objects here
        oLoan = New clsLoan(mintHousePrice, mintDownPayment, mdblLoanPoints, _
            mdblLoanInterestRate, mintLoanYears)
        oCosts = New clsCosts(CDbl(oLoan.LoanAmount), mdblLoanInterestRate)
        oProperty = New clsProperty(mintHousePrice)

        'display labels
        'Down payment
        lblDownPayment.Text = FormatCurrency(mintDownPayment)

        'Closing Costs
        lblLoanOriginationFee.Text = FormatCurrency(oCosts.LoanOriginationFee)
        lblAppraisalFee.Text = FormatCurrency(clsCosts.intAPPRAISAL_FEE)
        lblCreditReportFee.Text = FormatCurrency(clsCosts.intCREDIT_REPORT_FEE)
        lblHazardInsurance.Text = FormatCurrency(clsCosts.intHAZARD_INSURANCE)
        lblProcessingFee.Text = FormatCurrency(clsCosts.intPROCESSING_FEES)
        lblNotaryFees.Text = FormatCurrency(clsCosts.intNOTARY_FEES)
        lblTitleInsurance.Text = FormatCurrency(clsCosts.intTITLE_INSURANCE)
        lblRecordingFees.Text = FormatCurrency(clsCosts.intRECORDING_FEES)
        lblPrepaidInterest.Text = FormatCurrency(oCosts.PrepaidInterest)
        lblTotalClosingCosts.Text = FormatCurrency(oCosts.calcTotalClosingCosts(mintDownPayment))

        'PITI
        lblFundingFee.Text = FormatCurrency(oLoan.FundingFee)
        lblLoanAmount.Text = FormatCurrency(oLoan.LoanAmount)
        lblPaymentAndInterest.Text = FormatCurrency(oLoan.PaymentAndInterest)
        lblPropertyTaxes.Text = FormatCurrency(oProperty.calcPropertyTaxes)
        lblMortgageInsurance.Text = FormatCurrency(oLoan.MortgageInsurance)
        lblTotalPITI.Text = FormatCurrency(oLoan.calcTotalPITI)

        'Estimated Monthly Bills
        lblHomeInsurance.Text = FormatCurrency(oProperty.calcHomeInsurance)
        lblGarbageAndWater.Text = FormatCurrency(clsProperty.MdblGARBAGE_AND_WATER)
        lblSewer.Text = FormatCurrency(clsProperty.MdblSEWER)
        lblTotalBills.Text = FormatCurrency(oProperty.calcTotalBills) 'this refers to only the bills

        'clear label text and image in the statusbar
        lblMessage.Text = Nothing
        If lblMessage.Image IsNot Nothing Then lblMessage.Image.Dispose()
        lblMessage.Image = Nothing
    End Sub

    ''' <summary>
    ''' Needs oLoan, oCosts and oProperty from displayCostEstimates; every figure is monthly, and
    ''' percentages are divided by 100 and then by 12. Example: the default 500000 house at 5%
    ''' appreciates 2083.33 a month.
    ''' </summary>
    Private Sub displayAnalysisAndResults()
        '---Calculate and display values

        'Calculate and display house appreciation
        Dim dblHouseAppreciation As Double = mintHousePrice * mdblAppreciationRate / 100 / 12
        'Calculate and display tax savings
        Dim dblTaxSavings As Double = (-oLoan.calcInterest + oProperty.calcPropertyTaxes * 12 - 10000) _
                            * (mdblFederalTaxRate + mdblStateTaxRate) / 100 / 12

        'Calculate the equity appreciation
        Dim dblEquityAppreciation As Double = _
                oLoan.PaymentAndInterest + oLoan.calcInterest / 12

        'Display and calculate House Appreciation
        lblHouseAppreciation.Text = FormatCurrency(dblHouseAppreciation)

        'tax savings
        lblTaxSavings.Text = FormatCurrency(dblTaxSavings)

        'rent expense
        lblRentExpense.Text = FormatCurrency(mintRentCost)

        'equity appreciation
        lblEquityAppreciation.Text = FormatCurrency(dblEquityAppreciation)

        'total benefits
        Dim dblTotalBenefits As Double = dblHouseAppreciation + dblTaxSavings + _
                            dblEquityAppreciation + mintRentCost
        ' Rent counts as a benefit because owning removes that expense.
        lblTotalBenefits.Text = FormatCurrency(dblTotalBenefits)

        'total costs
        lblPITI.Text = FormatCurrency(oLoan.calcTotalPITI) 'PITI
        lblMonthlyBills.Text = FormatCurrency(oProperty.calcTotalBills) 'House bills

        'Calculate opportunity Costs
        Dim dblOpportunityCostOnDownPayment As Double = oCosts.calcTotalClosingCosts(mintDownPayment) _
                                    * mdblOpportunityCost / 100 / 12

        lblOpportunityCostDP.Text = FormatCurrency(dblOpportunityCostOnDownPayment)

        ' This goes negative when tax savings plus rent exceed PITI plus bills, which lowers the
        ' total costs.
        Dim dblOpportunityCostOnMonthlyPayments As Double = (oLoan.calcTotalPITI + oProperty.calcTotalBills _
                                        - dblTaxSavings - mintRentCost) * mdblOpportunityCost / 100 / 12

        lblOpportunityCostMP.Text = FormatCurrency(dblOpportunityCostOnMonthlyPayments)

        'Maintenance Costs
        Dim dblMaintenance As Double = mintHousePrice * 0.003 / 12
        ' Example: 500000 times 0.003 over 12 gives 125 a month.
        lblMaintenance.Text = FormatCurrency(dblMaintenance)

        'total Costs
        Dim dblTotalCosts As Double = oLoan.calcTotalPITI + oProperty.calcTotalBills + _
                            dblOpportunityCostOnDownPayment + dblOpportunityCostOnMonthlyPayments + _
                            dblMaintenance

        lblTotalCosts.Text = FormatCurrency(dblTotalCosts)

        'Gain and Loss
        lblMontlyGainLoss.Text = FormatCurrency(dblTotalBenefits - dblTotalCosts)
        ' The monthly result is multiplied out with no compounding; 150 a month over 10 years
        ' gives 18000.
        lblCumulativeGainLoss.Text = FormatCurrency((dblTotalBenefits - dblTotalCosts) _
                                * TrackBar.Value * 12)

    End Sub

End Class
