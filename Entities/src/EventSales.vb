''' <summary>
''' Holds an event's attendee count, sales, sales per attendee and notes, with a flag telling
''' whether the record is new. Copy and CompareTo follow the same pattern as the expense record.
''' CompareTo returns 1 only when all five fields match.
''' </summary>
<Serializable()> _
Public Class EventSales
    Implements IComparable(Of EventSales)

    Public Property SeminarID As Integer
    Public Property Attendees As Integer
    Public Property Sales As Decimal
    Public Property SalesPerAttendee As Decimal
    Public Property Notes As String

    Private _isNewRecord As Boolean
    Public ReadOnly Property IsNew As Boolean
        Get
            Return _isNewRecord
        End Get
    End Property

    Public Sub New()
        ' Assigning Nothing to an Integer stores 0.
        SeminarID = Nothing
        _isNewRecord = True
    End Sub
    Public Sub New( _
        ByVal seminarId As Integer, _
        ByVal attendees As Integer, _
        ByVal sales As Decimal, _
        ByVal salesPerAttendee As Decimal, _
        ByVal notes As String, _
        ByVal newRecord As Boolean)

        Me.SeminarID = seminarId
        Me.Attendees = attendees
        Me.Sales = sales
        Me.SalesPerAttendee = salesPerAttendee
        Me.Notes = notes
        ' Lets the loader mark an existing row as not new, while the parameterless constructor
        ' always marks it new.
        Me._isNewRecord = newRecord
    End Sub


    Public Function Copy() As EventSales
        Dim newCopy As New EventSales(Me.SeminarID, _
                                 Me.Attendees, _
                                 Me.Sales, _
                                 Me.SalesPerAttendee, _
                                 Me.Notes, _
                                 Me._isNewRecord)
        ' The copy keeps the new flag, so saving it follows the same path as the original.
        Return newCopy
    End Function

    Public Function CompareTo(ByVal other As EventSales) As Integer Implements IComparable(Of EventSales).CompareTo
        ' Any null other throws here. A mismatch returns 0 at once without checking the later
        ' fields.
        If Me.SeminarID <> other.SeminarID Then Return 0
        If Me.Attendees <> other.Attendees Then Return 0
        If Me.Sales <> other.Sales Then Return 0
        If Me.SalesPerAttendee <> other.SalesPerAttendee Then Return 0
        ' Nothing and an empty string count as equal notes under VB string comparison.
        If Me.Notes <> other.Notes Then Return 0
        Return 1
    End Function

End Class
