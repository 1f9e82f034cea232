Imports System.Text

' Class to keep filter of hour and weeks
''' <summary>
''' One time window on one weekday. Only the hour of FromTime and ToTime is stored; the date part is
''' unused.
''' </summary>
Public Class Filter
	' From date
	Private dateFromTime As Date
	' To date
	Private dateToTime As Date
	' Weekday
	Private weekDay As DayOfWeek

	Public Sub New()
	End Sub
	Public Sub New(ByVal fromTime As Date, ByVal toTime As Date, ByVal weekDay As DayOfWeek)
		Me.New()
		Me.dateFromTime = fromTime
		Me.dateToTime = toTime
		Me.weekDay = weekDay
	End Sub

	Public Property FromTime() As Date
		Get
			Return dateFromTime
		End Get
		Set(ByVal Value As Date)
			dateFromTime = Value
		End Set
	End Property

	Public Property ToTime() As Date
		Get
			Return dateToTime
		End Get
		Set(ByVal Value As Date)
			dateToTime = Value
		End Set
	End Property

	Public Property DayOfWeek() As DayOfWeek
		Get
			Return weekDay
		End Get
		Set(ByVal Value As DayOfWeek)
			weekDay = Value
		End Set
	End Property
	' To use in registry settings
	Public Function getString() As String
		' Gives weekday;fromHour;toHour with whole hours only, so hours 8 and 17 end in ;8;17.
		Dim strBuff As New StringBuilder
		strBuff.Append(Me.weekDay)
		strBuff.Append(";")
		strBuff.Append(Me.dateFromTime.Hour)
		strBuff.Append(";")
		strBuff.Append(Me.dateToTime.Hour)
		Return strBuff.ToString()
	End Function

End Class
