' Holds two fixed tables that pair a rate with a points value, one for 15-year and one for 30-year
' loans. The constructor fixes the term to 15 or 30 and throws for any other value. getAllRates
' returns the rate column of that term's table, and an index into its result passed to
' getLoanPoints gives the matching points.
Option Strict On
Public Class Rates
	''' <summary>
	''' Each row is {rate, points}, so row 3 is rate 6.25 with 1 point.
	''' </summary>
	Private Shared mdbl30YearRates(,) As Double = New Double(,) {{5.88, 2.75}, {5.99, 2.125}, {6.13, 1.625}, _
	   {6.25, 1}, {6.38, 0.625}, {6.5, 0.25}, {6.63, 0}, {6.75, -0.625}, {6.88, -0.625}, {7, -1.25}, {7.13, -1.5}, {7.25, -1.875}, {7.38, -2.125}, {7.5, -2.125}, {7.63, -2.125}, {7.75, -2.125}}

	Private Shared mdbl15YearRates(,) As Double = New Double(,) {{5.88, 1.625}, {6, 1.25}, {6.13, 1}, {6.25, 0.375}, _
		{6.38, 0}, {6.5, -0.375}, {6.63, -0.5}, {6.75, -0.625}, {6.88, -0.75}, {7, -0.875}, {7.13, -1}, {7.25, -1.125}, {7.38, -1.375}}

	Private mintLoanYears As Integer = 0
	Public Sub New(ByVal intLoanYears As Integer)
		If intLoanYears = 15 Then
			mintLoanYears = 15
		ElseIf intLoanYears = 30 Then
			mintLoanYears = 30
		Else
			Throw New DataException("ERROR 001: Loan Years valus can be either 15 or 30; no other values are allowed")
		End If

	End Sub

	Public Function getAllRates() As Double()
		Dim aryRates() As Double 'Needs to be resized wither 16 or 13

		' Any term other than 30 reads the 15-year table.
		If mintLoanYears = 30 Then
			ReDim aryRates(mdbl30YearRates.GetLength(0) - 1)

			Dim i As Integer
			For i = 0 To mdbl30YearRates.GetLength(0) - 1
				aryRates(i) = mdbl30YearRates(i, 0)
			Next
		Else
			ReDim aryRates(mdbl15YearRates.GetLength(0) - 1)

			Dim i As Integer
			For i = 0 To mdbl15YearRates.GetLength(0) - 1
				aryRates(i) = mdbl15YearRates(i, 0)
			Next
		End If

		Return aryRates
	End Function


	''' <summary>
	''' The index must fit the current term's table, for example 0 to 15 for 30 years, where index 6
	''' returns 0.
	''' </summary>
	Public Function getLoanPoints(ByVal intIndex As Integer) As Double
		If mintLoanYears = 30 Then
			Return mdbl30YearRates(intIndex, 1)
		Else
			Return mdbl15YearRates(intIndex, 1)
		End If

	End Function

End Class
