''' <summary>
''' Derives closing costs for a loan from its amount and annual percentage rate. The constructor
''' stores both and at once computes a one-percent origination fee and one month of interest. These
''' are exposed read-only and are added to the fixed fees and a down payment to give the total.
''' </summary>
Public Class clsCosts
    Private mdblLoanAmount As Double = 0.0
    Private mdblPITI As Double = 0.0
    Private mdblPropertyTaxes As Double = 0.0
    Private mdblMortgageInsurance As Double = 0.0
    Private mdblHomeInsurance As Double = 0.0
    Private mdblLoanOriginationFee As Double = 0.0
    Private mdblPrepaidInterest As Double = 0.0
    Private mdblInterestRate As Double = 0.0

    Public Sub New(ByVal dblLoanAmount As Double, ByVal dblInterestRate As Double)

        mdblLoanAmount = dblLoanAmount
        mdblInterestRate = dblInterestRate
        ' Both calculations read the fields set just above, so they must stay after the
        ' assignments.
        calcLoanOriginationFee()
        calcPrepaidInterest()

    End Sub

    Public Shared ReadOnly intAPPRAISAL_FEE As Integer = 300
    Public Shared ReadOnly intCREDIT_REPORT_FEE As Integer = 60
    Public Shared ReadOnly intHAZARD_INSURANCE As Integer = 360
    Public Shared ReadOnly intPROCESSING_FEES As Integer = 974
    Public Shared ReadOnly intNOTARY_FEES As Integer = 50
    Public Shared ReadOnly intTITLE_INSURANCE As Integer = 522
    Public Shared ReadOnly intRECORDING_FEES As Integer = 50

    'properties that can't be changed
    Public ReadOnly Property LoanOriginationFee()
        Get
            LoanOriginationFee = mdblLoanOriginationFee
        End Get
    End Property

    'properties that can't be changed
    Public ReadOnly Property PrepaidInterest()
        Get
            PrepaidInterest = mdblPrepaidInterest
        End Get
    End Property

    ' Functions to calculate the costs
    Private Sub calcLoanOriginationFee()
        Const dblLOAN_ORIGINATION_RATE As Double = 0.01
        ' For a 200000 loan this gives 2000.
        mdblLoanOriginationFee = mdblLoanAmount * dblLOAN_ORIGINATION_RATE
    End Sub

    Private Sub calcPrepaidInterest()
        ' The rate is a yearly percentage, so 200000 at 6 gives 200000 * 6 / 100 / 12 = 1000, one
        ' month of interest.
        mdblPrepaidInterest = mdblLoanAmount * mdblInterestRate / 100 / 12
    End Sub

    Public Function calcTotalClosingCosts(ByVal intDownPayment As Integer) As Double
        ' The seven fixed fees sum to 2316. With a 20000 down payment and the two amounts above,
        ' the total is 2316 + 20000 + 2000 + 1000 = 25316.
        calcTotalClosingCosts = intAPPRAISAL_FEE + intCREDIT_REPORT_FEE + intHAZARD_INSURANCE + intPROCESSING_FEES + intNOTARY_FEES + intTITLE_INSURANCE + intRECORDING_FEES + intDownPayment + mdblLoanOriginationFee + mdblPrepaidInterest
    End Function
End Class
