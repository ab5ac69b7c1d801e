''' <summary>
''' Models a mortgage from house price, down payment, points, annual percentage rate and term in
''' years. The constructor validates its input, then runs four calculations in a fixed order, each
''' reading earlier results, and stores them for the read-only properties. Monthly housing cost
''' combines these stored values with property taxes from a clsProperty built from the same price.
''' </summary>
Public Class clsLoan
    Private mintHousePrice As Integer = 0
    Private mintDownPayment As Integer = 0
    Private mdblLoanPoints As Double = 0.0
    Private mdblInterestRate As Double = 0.0
    Private mintLoanYears As Integer = 0

    Private mdblLoanAmount As Double = 0.0
    Private mdblFundingFee As Double = 0.0
    Private mdblPaymentAndInterest As Double = 0.0
    Private mdblMortgageInsurance As Double = 0.0

    Public Sub New(ByVal intHousePrice As Integer, ByVal intDownPayment As Integer, ByVal dblLoanPoints As Double, _
    ByVal dblInterestRate As Double, ByVal intLoanYears As Integer)

        ' An equal price and down payment is allowed and gives a zero loan. A zero or negative
        ' rate is refused, so the monthly rate passed to Pmt is never zero. Points and term are
        ' not checked.
        If intHousePrice < intDownPayment Then
            Throw New DataException("ERROR 002: DownPayment cannot be more than the house value")
        ElseIf dblInterestRate <= 0 Then
            Throw New DataException("ERROR 003: Loan Interest Rate cannot be zero or negative")
        End If

        mintHousePrice = intHousePrice
        mintDownPayment = intDownPayment
        mdblLoanPoints = dblLoanPoints
        mdblInterestRate = dblInterestRate
        mintLoanYears = intLoanYears

        ' Order matters: the loan amount includes the funding fee, and both the payment and the
        ' mortgage insurance are based on the loan amount.
        calcFundingFee()
        calcLoanAmount()
        calcPaymentAndInterest()
        calcMortgageInsurance()
    End Sub

    'read-only properties
    ReadOnly Property InterestRate()
        Get
            InterestRate = mdblInterestRate
        End Get
    End Property

    ReadOnly Property DownPayment()
        Get
            DownPayment = mintDownPayment
        End Get
    End Property

    ReadOnly Property FundingFee()
        Get
            FundingFee = mdblFundingFee
        End Get
    End Property

    ReadOnly Property LoanAmount()
        Get
            LoanAmount = mdblLoanAmount
        End Get
    End Property

    ReadOnly Property PaymentAndInterest()
        Get
            PaymentAndInterest = mdblPaymentAndInterest
        End Get
    End Property
    ReadOnly Property MortgageInsurance()
        Get
            MortgageInsurance = mdblMortgageInsurance
        End Get
    End Property

    ' Functions to calculate the costs
    Private Sub calcFundingFee()
        ' Points are a percentage of the financed part: price 200000, down payment 20000 and 1
        ' point give 180000 * 1 / 100 = 1800.
        mdblFundingFee = ((mintHousePrice - mintDownPayment) * mdblLoanPoints / 100)
    End Sub

    Private Sub calcLoanAmount()
        ' The fee is financed, so that example borrows 181800.
        mdblLoanAmount = (mintHousePrice - mintDownPayment) + mdblFundingFee
    End Sub

    Private Sub calcPaymentAndInterest()
        ' The annual percent rate becomes a monthly fraction and years become months. Pmt returns
        ' a negative value for a positive present value, so it is negated to give a positive
        ' monthly payment.
        mdblPaymentAndInterest = -Pmt(mdblInterestRate / 12 / 100, mintLoanYears * 12, mdblLoanAmount, 0, DueDate.EndOfPeriod)
    End Sub

    Private Sub calcMortgageInsurance()
        Const dblMORTGAGE_INSURANCE_RATE As Double = 0.005
        mdblMortgageInsurance = 0

        'this only applies if downpayment is under 20%
        If (mintDownPayment / mintHousePrice) < 0.2 Then
            mdblMortgageInsurance = mdblLoanAmount * dblMORTGAGE_INSURANCE_RATE / 12
        End If


    End Sub

    Function calcTotalPITI() As Double

        ' Taxes come from a fresh clsProperty for the same price; home insurance is not part of
        ' this sum.
        Dim clsProperty As New clsProperty(mintHousePrice)
        calcTotalPITI = mdblPaymentAndInterest + clsProperty.calcPropertyTaxes() + mdblMortgageInsurance

    End Function
    Function calcInterest() As Double

        ' This uses the annual rate over a single period, so it gives one year's interest on the
        ' full loan amount, negative by the IPmt sign convention for a positive present value.
        calcInterest = IPmt(InterestRate / 100, 1, 1, mdblLoanAmount, 0, DueDate.EndOfPeriod)

    End Function

End Class
