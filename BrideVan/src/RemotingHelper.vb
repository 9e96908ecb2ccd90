''' <summary>
''' Returns remote proxies by generic type. GetObject looks up the well-known client type entry
''' registered in the .NET Remoting configuration for T, then passes that entry's object type and
''' URL to Activator.GetObject. The lookup table is built only once, lazily, from every registered
''' client type, behind double-checked locking on a shared lock object.
''' </summary>
Public Class RemotingHelper
	Private Shared ReadOnly _lock As New Object()
	Private Shared _wellKnownTypes As Dictionary(Of Type, Runtime.Remoting.WellKnownClientTypeEntry)
	Private Shared _isInitialized As Boolean

	Public Shared Function GetObject(Of T)() As T
		Dim entry As Runtime.Remoting.WellKnownClientTypeEntry = GetWellKnownClientTypeEntry(GetType(T))
		Dim url As String = entry.ObjectUrl

		Return CType(Activator.GetObject(entry.ObjectType, url), T)
	End Function

	Private Shared Function GetWellKnownClientTypeEntry(ByVal objectType As Type) _
	  As Runtime.Remoting.WellKnownClientTypeEntry
		If Not _isInitialized Then
			SyncLock _lock
				If Not _isInitialized Then
					InitializeTypeCache()
				End If
			End SyncLock
		End If

		Dim entry As Runtime.Remoting.WellKnownClientTypeEntry = Nothing
		_wellKnownTypes.TryGetValue(objectType, entry)

		' A type that was never registered leaves entry as Nothing, and this turns it into a
		' RemotingException that names the type.
		If entry Is Nothing Then
			Throw New Runtime.Remoting.RemotingException( _
			  "Type not found: " & objectType.ToString)
		End If
		Return entry
	End Function

	Private Shared Sub InitializeTypeCache()
		_wellKnownTypes = _
		  New Dictionary(Of Type, Runtime.Remoting.WellKnownClientTypeEntry)

		Try
			For Each entry As Runtime.Remoting.WellKnownClientTypeEntry In _
			  Runtime.Remoting.RemotingConfiguration. _
				GetRegisteredWellKnownClientTypes()
				_wellKnownTypes.Add(entry.ObjectType, entry)
			Next
		Catch ex As Exception
			Throw
		Finally
			' The flag is set in Finally, so the table is not rebuilt on later calls even if
			' enumeration or Add threw partway through.
			_isInitialized = True
		End Try
	End Sub
End Class
