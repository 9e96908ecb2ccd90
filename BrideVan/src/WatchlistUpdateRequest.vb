' Serializable request identifying a watchlist by user and ID, together with the values to apply
' to it. Every read-only auto-property is assigned once in the constructor.
Imports System.Runtime.Serialization

<Serializable()>
Public Class WatchlistUpdateRequest
	Sub New(ByVal userId As Integer, ByVal watchlistId As Integer, ByVal name As String, ByVal comments As String, ByVal groupId As Integer, ByVal imageUrl As String, ByVal tags As IEnumerable(Of String), ByVal displayOrder As Byte?, ByVal marketingDescription As String)
		Me.UserId = userId
		Me.WatchlistId = watchlistId
		Me.Name = name
		Me.Comments = comments
		Me.GroupId = groupId
		Me.ImageUrl = imageUrl
		' Nothing means no display order was supplied, which is distinct from 0. Values that are
		' supplied range from 0 to 255.
		Me.DisplayOrder = displayOrder
		' The sequence is kept by reference and not copied into a list, so a deferred query is
		' enumerated each time Tags is read.
		Me.Tags = tags
		Me.MarketingDescription = marketingDescription
	End Sub

	<DataMember()>
	Public ReadOnly Property UserId As Integer

	<DataMember()>
	Public ReadOnly Property WatchlistId As Integer

	<DataMember()>
	Public ReadOnly Property Name As String

	<DataMember()>
	Public ReadOnly Property Comments As String

	<DataMember()>
	Public ReadOnly Property GroupId As Integer

	<DataMember()>
	Public ReadOnly Property ImageUrl As String

	<DataMember()>
	Public ReadOnly Property DisplayOrder As Byte?

	<DataMember()>
	Public ReadOnly Property Tags As IEnumerable(Of String)

	<DataMember()>
	Public ReadOnly Property MarketingDescription As String
End Class
