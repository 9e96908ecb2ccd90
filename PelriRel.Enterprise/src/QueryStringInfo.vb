' Formats an attributed property of an object as one query-string pair. GetNVP reads the
' property's current value by reflection and, when it is set, returns "&name=value", with the
' value URL-encoded if the constructor asked for it. An unset value yields ValueIfMissing instead.
Imports System.Reflection
Imports System.Web

<AttributeUsage(AttributeTargets.Property)> _
Public Class QueryStringInfo
    Inherits Attribute

#Region " Properties "

    ''' <summary>
    ''' The leading ampersand lets callers join the pairs for several properties directly, e.g.
    ''' "&amp;City=Dallas&amp;State=TX".
    ''' </summary>
    Private m_sNVPFormat As String = "&{0}={1}"

    Private m_sNameToUse As String
    Public ReadOnly Property NameToUse() As String
        Get
            Return Me.m_sNameToUse
        End Get
    End Property

    Private m_bURLEncodeValue As Boolean

    ''' <summary>
    ''' Empty by default, so a missing value adds nothing to the joined string.
    ''' </summary>
    Private m_sMissingValue As String = ""
    Public Property ValueIfMissing() As String
        Get
            Return Me.m_sMissingValue
        End Get
        Set(ByVal Value As String)
            Me.m_sMissingValue = Value
        End Set
    End Property

    Private m_bIgnore As Boolean

#End Region

#Region " Methods "

    Public Function GetNVP(ByVal p_Prop As PropertyInfo, ByVal p_SourceObject As Object) As String


        Dim sNVP As String = ""

        If m_bIgnore Then
            sNVP = ""
        Else


        ' A DateTime is never Nothing, so Date.MinValue is treated as unset.
        If Not p_Prop.GetValue(p_SourceObject, Nothing) Is Nothing AndAlso Not (p_Prop.PropertyType Is GetType(System.DateTime) AndAlso p_Prop.GetValue(p_SourceObject, Nothing) = Date.MinValue) Then
            Dim sVal As String

            If Me.m_bURLEncodeValue Then
                ' Spaces become "+", so "12 Main St" is sent as "12+Main+St".
                sVal = HttpUtility.UrlEncode(p_Prop.GetValue(p_SourceObject, Nothing).ToString)
            Else
                sVal = p_Prop.GetValue(p_SourceObject, Nothing).ToString
            End If

            sNVP = String.Format(Me.m_sNVPFormat, Me.m_sNameToUse, sVal)

        Else
            sNVP = Me.ValueIfMissing
        End If
    End If
        Return sNVP

    End Function

#End Region

#Region " Constructors "

    Public Sub New(ByVal p_NameToUse As String, ByVal p_URLEncode As Boolean)
        Me.m_sNameToUse = p_NameToUse
        Me.m_bURLEncodeValue = p_URLEncode
    End Sub

#End Region

End Class
