''' <summary>
''' Holds one webinar's course name, date, link and instructor, set together by the constructor and
''' still writable later through the public properties.
''' </summary>
Public Class Webinar

    ''' <summary>
    ''' Webinar Constructor
    ''' </summary>
    Public Sub New(ByVal courseName As String, ByVal webinarDate As Date, ByVal webinarUrl As String, ByVal webinarInstructor As String)
        ' Me is required because Visual Basic names ignore case, so each parameter hides the
        ' property of the same name.
        Me.CourseName = courseName
        Me.WebinarDate = webinarDate
        Me.WebinarUrl = webinarUrl
        Me.WebinarInstructor = webinarInstructor
    End Sub

    Public Property CourseName As String
    Public Property WebinarDate As Date
    Public Property WebinarUrl As String
    Public Property WebinarInstructor As String
End Class
