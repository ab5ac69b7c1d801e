''' <summary>
''' Gives monthly amounts that depend on a house price: taxes and insurance are yearly rates of the
''' price divided by twelve, and bills add the insurance to two fixed shared charges.
''' </summary>
Public Class clsProperty
    Private mintHousePrice As Integer = 0

    Public Sub New(ByVal intHousePrice As Integer)
        mintHousePrice = intHousePrice
    End Sub

    Public Shared ReadOnly MdblGARBAGE_AND_WATER As Double = 23.5
    Public Shared ReadOnly MdblSEWER As Double = 45

    Function calcPropertyTaxes() As Double

        Const dblPROPERTY_TAX_RATE As Double = 0.0118
        calcPropertyTaxes = mintHousePrice * dblPROPERTY_TAX_RATE / 12

    End Function

    Function calcHomeInsurance() As Double

        Const dblHOME_INSURANCE_RATE As Double = 0.0034
        calcHomeInsurance = mintHousePrice * dblHOME_INSURANCE_RATE / 12

    End Function

    ''' <summary>
    ''' Adds 23.5 + 45 = 68.5 to the insurance, so 200000 gives about 56.67 + 68.5 = 125.17.
    ''' </summary>
    Function calcTotalBills() As Double

        'garbage pickup
        'sewer

        calcTotalBills = calcHomeInsurance() + MdblGARBAGE_AND_WATER + MdblSEWER

    End Function
End Class
