''' <summary>
''' Validation attribute for properties. It stores a required flag, an error message, an optional
''' format type (left at its default by the two-argument constructor) and a settable format string.
''' ValidateProperty reads the property's value by reflection from the given object. If the property
''' is required and the value is Nothing or an empty string, it returns the error message with a
''' tilde appended; a whitespace-only string passes. In every other case it returns an empty string,
''' so callers can join results and treat empty as valid.
''' </summary>
<AttributeUsage(AttributeTargets.Property)>
Public Class ValidProperty
	Inherits Attribute

	Private m_Required As Boolean			'property required or not
	Private m_Format As enFormatType		'formatType is an enum
	Private m_errMsg As String 				'string tied to the error
	Private m_FormatString As String		'Format String...


    Public ReadOnly Property Required() As Boolean
        Get
            Return m_Required
        End Get
    End Property

    Public ReadOnly Property Format() As enFormatType
        Get
            Return m_Format
        End Get
    End Property

    Public ReadOnly Property ErrMsg() As String
        Get
            Return m_errMsg
        End Get
    End Property

    Public Property FormatString() As String
        Get
            Return m_FormatString
        End Get
        Set(ByVal Value As String)
            m_FormatString = Value
        End Set
    End Property

    Public Sub New(ByVal p_Required As Boolean, ByVal p_errMsg As String)
        m_Required = p_Required
        m_errMsg = p_errMsg
    End Sub

    Public Sub New(ByVal p_Required As Boolean, ByVal p_ErrMsg As String, ByVal p_Format As enFormatType)
        m_Required = p_Required
        m_errMsg = p_ErrMsg
        m_Format = p_Format
    End Sub

    Public Function ValidateProperty(ByVal p_Prop As System.Reflection.PropertyInfo, ByVal p_toCheck As Object) As String
        Dim l_ErrMsg As String = ""

        Dim objValue As Object = p_Prop.GetValue(p_toCheck, Nothing)

        If (m_Required) Then
            Select Case True
                Case objValue Is Nothing
                    l_ErrMsg = m_errMsg & "~"
                Case TypeOf objValue Is String AndAlso CStr(objValue) = ""
                    l_ErrMsg = m_errMsg & "~"
                Case Else
                    l_ErrMsg = l_ErrMsg
            End Select
        End If

        ValidateProperty = l_ErrMsg
    End Function
End Class
