' Structure to transfer default data

Public Class Value
	Inherits SoundLog

	' No of Value as string, determe no of values in cache >0 will enable readings.
	' Storing cache as arraylist of Single
	' base class
	Protected intCount As Integer
	''' <summary>
	''' Running sum of the added values. Subclasses may change what is summed.
	''' </summary>
	Protected dValue As Double
	Public Sub New()
	End Sub
	Public Overridable Sub clear()
		Me.intCount = 0
		Me.dValue = 0
	End Sub
	Overridable Sub [add](ByVal value As Double)
		Me.intCount += 1
		Me.dValue += value
	End Sub
	Overridable Function calc() As Single
		Return 0
	End Function

End Class

Public Class dB
	Inherits Value

	Public Sub New()
		MyBase.New()
	End Sub
	Public Overrides Function calc() As Single
		' Plain arithmetic mean of the added values, rounded to a whole number.
		Return System.Convert.ToSingle(Math.Round((dValue / intCount), 0))
	End Function
End Class
Public Class avg
	Inherits Value

	Public Sub New()
		MyBase.New()
	End Sub
	''' <summary>
	''' Sums sound energy, 10 to the power of value divided by 10, rather than decibels.
	''' </summary>
	Public Overrides Sub [add](ByVal value As Double)
		Me.intCount += 1
		Me.dValue += System.Math.Pow(10, (value / 10))
	End Sub
	''' <summary>
	''' Converts the mean energy back to decibels. For 60 and 70: the energies are one and ten
	''' million, the mean is 5.5 million, log10 is 6.74, and the result is 67.
	''' </summary>
	Public Overrides Function calc() As Single
		Return System.Convert.ToSingle((Math.Round(Math.Log10(dValue / intCount) * 10, 0)))
	End Function
End Class

Public Class back
	Inherits Value

	Private arrValue As New ArrayList

	Public Sub New()
		MyBase.New()
	End Sub
	Public Overrides Sub clear()
		MyBase.clear()
		arrValue.Clear()
	End Sub
	Public Overrides Sub [add](ByVal value As Double)
		arrValue.Add(value)
	End Sub
	Public Overrides Function calc() As Single
		Dim iIndex As Integer
		arrValue.Sort()
		' Takes the value at the 5 percent position of the sorted list. For 100 values the index
		' is 5, which is the sixth smallest.
		iIndex = Math.Round(arrValue.Count * 0.05)
		Return (CType(arrValue(iIndex), System.Single))
	End Function
End Class
