''' <summary>
''' Marks a property with a key name, which the constructor stores and KeyName exposes read-only.
''' The attribute is allowed only on properties.
''' </summary>
<AttributeUsage(AttributeTargets.Property)>
    Public Class HashAdapterKey
        Inherits System.Attribute
        Public ReadOnly Property KeyName() As String
            Get
                Return m_HashKeyName
            End Get
        End Property
        Private m_HashKeyName As String

        Public Sub New(p_KeyName As String)
            m_HashKeyName = p_KeyName
        End Sub
    End Class
