''' <summary>The name shown to a user for an enum member or a member of a type.</summary>
<AttributeUsage(AttributeTargets.All, AllowMultiple:=False)>
Public Class DisplayAttribute
    Inherits Attribute

    Public Sub New(name As String)
        _name = name
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return _name
        End Get
    End Property

    Private ReadOnly _name As String
End Class
