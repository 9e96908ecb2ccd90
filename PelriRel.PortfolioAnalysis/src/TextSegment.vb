' A piece of text with an optional color, serialized as XML attributes and as data-contract
' members.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable, DataContract>
Public Class TextSegment
	<XmlAttribute, DataMember> Public Property Text As String
	<XmlAttribute, DataMember> Public Property Color As String

	Public Sub New()
	End Sub

	Public Sub New(text As String)
		' Color becomes String.Empty rather than Nothing when only text is given.
		Me.New(text, String.Empty)
	End Sub

	Public Sub New(text As String, color As String)
		Me.Text = text
		Me.Color = color
	End Sub
End Class
