' Serializable request carrying a user, name, comments and group ID. The read-only auto-properties
' are assigned only in the constructor.
Imports System.Runtime.Serialization

<Serializable()>
Public Class WatchlistCreateRequest
	Sub New(ByVal userId As Integer, ByVal name As String, ByVal comments As String, ByVal groupId As Integer)
		Me.UserId = userId
		Me.Name = name
		Me.Comments = comments
		Me.GroupId = groupId
	End Sub

	<DataMember()>
	Public ReadOnly Property UserId As Integer

	<DataMember()>
	Public ReadOnly Property Name As String

	<DataMember()>
	Public ReadOnly Property Comments As String

	<DataMember()>
	Public ReadOnly Property GroupId As Integer
End Class
