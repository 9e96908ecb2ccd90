''' <summary>
''' Describes a span as a count of time units. It turns that span into a start date counted back
''' from an end date, and it builds a readable caption such as "3 Days".
''' </summary>
Public Class TimePeriod
	Public Sub New(ByVal periods As Integer, ByVal interval As TimeIntervals)
		_periods = periods
		_interval = interval
	End Sub

	Public Property Interval As TimeIntervals
		Get
			Return _interval
		End Get
		Set(value As TimeIntervals)
			_interval = value
		End Set
	End Property
	Private _interval As TimeIntervals

	Public Property Periods As Integer
		Get
			Return _periods
		End Get
		Set(value As Integer)
			_periods = value
		End Set
	End Property
	Private _periods As Integer

	''' <summary>
	''' An interval outside the five handled cases falls out of the Select, and the function returns
	''' the default Date.
	''' </summary>
	Public Function GetStartDateFromEndDate(ByVal endDate As Date) As Date
		Select Case _interval
			Case TimeIntervals.Minutes
				' For minutes, the end minute counts as one of the periods. So 5 periods ending at
				' 10:05 start at 10:01, while the other units subtract the full count.
				Return DateAdd(DateInterval.Minute, (-1 * (_periods - 1)), endDate)
			Case TimeIntervals.Days
				Return DateAdd(DateInterval.Day, -1 * _periods, endDate)
			Case TimeIntervals.Weeks
				Return DateAdd(DateInterval.Day, -7 * _periods, endDate)
			Case TimeIntervals.Months
				Return DateAdd(DateInterval.Month, -1 * _periods, endDate)
			Case TimeIntervals.Years
				Return DateAdd(DateInterval.Year, -1 * _periods, endDate)
		End Select
	End Function

	Public Function BuildCaption() As String
		Dim caption As String = String.Empty
		Select Case _interval
			Case TimeIntervals.Minutes
				If _periods < 60 Then
					caption = String.Format("{0} {1}", _periods, "Minute")
				Else
					caption = String.Format("{0} {1}", _periods / 60, "Hour")
				End If
			Case TimeIntervals.Days
				caption = String.Format("{0} {1}", _periods, "Day")
			Case TimeIntervals.Weeks
				caption = String.Format("{0} {1}", _periods, "Week")
			Case TimeIntervals.Months
				caption = String.Format("{0} {1}", _periods, "Month")
			Case TimeIntervals.Years
				caption = String.Format("{0} {1}", _periods, "Year")
		End Select

		' Plurality is decided from the text. Only a caption beginning "1 " stays singular, so 0
		' gives "0 Minutes", and an unhandled interval leaves an empty caption that becomes "s".
		If Not caption.StartsWith("1 ") Then caption = caption & "s"

		Return caption
	End Function
End Class
