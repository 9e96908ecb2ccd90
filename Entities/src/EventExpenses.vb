''' <summary>
''' Holds an event's expense and payment figures as a serializable record, plus a flag telling
''' whether it is new or already stored. Copy duplicates every field and the flag. CompareTo acts as
''' a match test over all fields rather than an ordering.
''' </summary>
<Serializable()> _
Public Class EventExpenses
    Implements IComparable(Of EventExpenses)

    Public Property SeminarID As Integer
    Public Property TotalCost As Decimal
    Public Property FBHeadCount As Integer
    Public Property MeetingRoomRental As Decimal
    Public Property FBCost As Decimal
    Public Property AVCost As Decimal
    Public Property MiscCost As Decimal
    Public Property ServiceFees As Decimal
    Public Property Taxes As Decimal
    Public Property TotalPaid As Decimal
    Public Property ShippingCost As Decimal
    Public Property PaymentDate As Date
    Public Property PaymentType As String
    Public Property PaymentRefNum As String
    Public Property Audit As Boolean
    Public Property InvoiceNotes As String

    ''' <summary>
    ''' Set only by the constructors, so IsNew cannot change after construction.
    ''' </summary>
    Private _isNewRecord As Boolean
    Public ReadOnly Property IsNew As Boolean
        Get
            Return _isNewRecord
        End Get
    End Property

    Public Sub New()
        ' The parameterless constructor marks the record as new and leaves every figure at its
        ' default (0, Nothing, or Date.MinValue).
        _isNewRecord = True
    End Sub

    Public Sub New( _
        ByVal seminarId As Integer, _
        ByVal totalCost As Decimal, _
        ByVal fbHeadCount As Integer, _
        ByVal meetingRoomRental As Decimal, _
        ByVal fbCost As Decimal, _
        ByVal avCost As Decimal, _
        ByVal miscCost As Decimal, _
        ByVal serviceFees As Decimal, _
        ByVal taxes As Decimal, _
        ByVal totalPaid As Decimal, _
        ByVal shippingCost As Decimal, _
        ByVal paymentDate As Date, _
        ByVal paymentType As String, _
        ByVal paymentRefNum As String, _
        ByVal audit As Boolean, _
        ByVal invoiceNotes As String, _
        ByVal newRecord As Boolean)

        Me.SeminarID = seminarId
        Me.TotalCost = totalCost
        Me.FBHeadCount = fbHeadCount
        Me.MeetingRoomRental = meetingRoomRental
        Me.FBCost = fbCost
        Me.AVCost = avCost
        Me.MiscCost = miscCost
        Me.ServiceFees = serviceFees
        Me.Taxes = taxes
        Me.TotalPaid = totalPaid
        Me.ShippingCost = shippingCost
        Me.PaymentDate = paymentDate
        Me.PaymentType = paymentType
        Me.PaymentRefNum = paymentRefNum
        Me.Audit = audit
        Me.InvoiceNotes = invoiceNotes
        ' The caller decides whether the record is new, so rows loaded from storage can pass
        ' False.
        Me._isNewRecord = newRecord
    End Sub

    ''' <summary>
    ''' Passes the current new flag on, so a copy of a stored row is still seen as stored. String
    ''' properties share the same immutable instances.
    ''' </summary>
    Public Function Copy() As EventExpenses
        Dim newCopy As EventExpenses = New EventExpenses(Me.SeminarID, _
                                 Me.TotalCost, _
                                 Me.FBHeadCount, _
                                 Me.MeetingRoomRental, _
                                 Me.FBCost, _
                                 Me.AVCost, _
                                 Me.MiscCost, _
                                 Me.ServiceFees, _
                                 Me.Taxes, _
                                 Me.TotalPaid, _
                                 Me.ShippingCost, _
                                 Me.PaymentDate, _
                                 Me.PaymentType, _
                                 Me.PaymentRefNum, _
                                 Me.Audit, _
                                 Me.InvoiceNotes, _
                                 Me._isNewRecord)

        Return newCopy
    End Function
    ''' <summary>
    ''' Returns 0 at the first field that differs and 1 only when every field matches. Passing
    ''' Nothing throws a NullReferenceException on the first property read.
    ''' </summary>
    Public Function CompareTo(ByVal other As EventExpenses) As Integer Implements IComparable(Of EventExpenses).CompareTo
        If Me.SeminarID <> other.SeminarID Then Return 0
        If Me.TotalCost <> other.TotalCost Then Return 0
        If Me.FBHeadCount <> other.FBHeadCount Then Return 0
        If Me.MeetingRoomRental <> other.MeetingRoomRental Then Return 0
        If Me.FBCost <> other.FBCost Then Return 0
        If Me.AVCost <> other.AVCost Then Return 0
        If Me.MiscCost <> other.MiscCost Then Return 0
        If Me.ServiceFees <> other.ServiceFees Then Return 0
        If Me.Taxes <> other.Taxes Then Return 0
        If Me.TotalPaid <> other.TotalPaid Then Return 0
        If Me.ShippingCost <> other.ShippingCost Then Return 0
        ' Only the calendar day is compared, so two payment dates on the same day but at different
        ' times still match.
        If Me.PaymentDate.Date <> other.PaymentDate.Date Then Return 0
        ' VB string inequality treats Nothing and an empty string as equal, so a missing and a
        ' blank PaymentType match. The same holds for PaymentRefNum and InvoiceNotes below.
        If Me.PaymentType <> other.PaymentType Then Return 0
        If Me.PaymentRefNum <> other.PaymentRefNum Then Return 0
        If Me.Audit <> other.Audit Then Return 0
        If Me.InvoiceNotes <> other.InvoiceNotes Then Return 0
        Return 1
    End Function

End Class
