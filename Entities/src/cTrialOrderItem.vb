''' <summary>
''' A trial order line that adds auto-convert options to OrderItem and computes when the trial ends.
''' The trial length in days comes from the inherited PaymentFrequencyID. The expiration date is the
''' start date plus that length, and the conversion date is the day after. Forms without a start
''' date use today.
''' </summary>
<System.Serializable()> Public Class cTrialOrderItem
       Inherits OrderItem
	Private m_AutoConvertOptionID As Int32
       Private m_AutoConvertOptions As ArrayList
       ''' <summary>
       ''' Created with the object and exposed only through a read-only IList, so callers can add or
       ''' remove ids but cannot replace the list.
       ''' </summary>
       Private _forcedAutoConvertOptions As List(Of Integer) = New List(Of Integer)
#Region " Properties "
       Public Sub New()
           MyBase.New()
       End Sub
       Public Sub New(ByVal autoConvertOptionId As Integer)
           MyBase.New()
           m_AutoConvertOptionID = autoConvertOptionId
       End Sub

       Public Property AutoConvertOptionID() As Int32
           Get
               Return m_AutoConvertOptionID
           End Get
           Set(ByVal Value As Int32)
               m_AutoConvertOptionID = Value
           End Set
       End Property
       ''' <summary>
       ''' Created on first read, so the getter never returns Nothing, even after Nothing was
       ''' assigned.
       ''' </summary>
       Public Property AutoConvertOptions() As ArrayList
           Get
               If m_AutoConvertOptions Is Nothing Then
                   m_AutoConvertOptions = New ArrayList
               End If
               Return m_AutoConvertOptions
           End Get
           Set(ByVal Value As ArrayList)
               m_AutoConvertOptions = Value
           End Set
       End Property
       Public ReadOnly Property ForcedAutoConvertOptions() As IList(Of Integer)
           Get
               Return Me._forcedAutoConvertOptions
           End Get
       End Property
#End Region

       ''' <summary>
       ''' Has no As clause, so it returns the conversion date boxed as Object.
       ''' </summary>
       Public Function GetConversionDate()
           Return Me.GetConversionDate(Date.Today.Date)
       End Function
       ''' <summary>
       ''' Example: a TwoWeekTrial started on day 0 expires on day 14 and converts on day 15; time
       ''' of day is dropped.
       ''' </summary>
       Public Function GetConversionDate(ByVal p_Start As Date) As Date
           Dim expirationDate As Date = getExpirationDate(p_Start)

           Return DateAdd(DateInterval.Day, 1, expirationDate).Date() 'The expiration date is the end of the last day of the trial.  We need to convert at the beginning of the next day.  The +1 pushes the expiration to 12AM the next day
       End Function
       Public Function getExpirationDate() As Date
           Return getExpirationDate(Date.Today.Date)
       End Function
       Public Function getExpirationDate(ByVal p_StartDate As Date) As Date
           Return DateAdd(DateInterval.Day, GetTrialLength(), p_StartDate).Date()
       End Function
       ''' <summary>
       ''' Lengths are in days. Any frequency not listed leaves the period at 0, so expiration
       ''' equals the start date and conversion is the next day.
       ''' </summary>
       Private Function GetTrialLength() As Integer
           Dim period As Integer
           Select Case Me.PaymentFrequencyID
               Case PaymentFrequency.MonthlyEZ
                   period = 30
               Case PaymentFrequency.AnnualEZ, PaymentFrequency.Annual
                   period = 365
               Case PaymentFrequency.QuarterlyEZ, PaymentFrequency.ThreeMonthTrial
                   period = 92 'The conversion date is on the 93rd day
               Case PaymentFrequency.ThirteenMonthEZ
                   period = 395
               Case PaymentFrequency.TwoWeekTrial
                   period = 14
               Case PaymentFrequency.ThirtyDayTrial
                   period = 30
               Case PaymentFrequency.FiveWeekTrial
                   period = 35
               Case PaymentFrequency.SixtyDayTrial
                   period = 60
           End Select

           Return period
       End Function
   End Class
