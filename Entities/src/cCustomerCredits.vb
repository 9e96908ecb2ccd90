''' <summary>
''' A list of cCustomerCredit built from a customer credits table. The constructor makes one item
''' for each row, passing the row and a new item to cHelperFunctions.Copy, and leaves the list empty
''' when the table is Nothing. UsableCredits and UsedCredits return new lists split on each item's
''' Used flag.
''' </summary>
Public Class cCustomerCredits
  Inherits Generic.List(Of cCustomerCredit)
  Dim m_CustomerCreditsTable As CustInfo.CustomerCreditsDataTable

  Sub New( _
     ByVal p_CustomerCreditsTable As CustInfo.CustomerCreditsDataTable _
     )
    If Not p_CustomerCreditsTable Is Nothing Then
		For Each P_Row As CustInfo.CustomerCreditsRow In p_CustomerCreditsTable
			Dim P_NewItem As New cCustomerCredit
			cHelperFunctions.Copy(P_Row, P_NewItem)
			Me.Add(P_NewItem)
		Next
    End If
  End Sub
    Public Function UsableCredits() As Generic.List(Of cCustomerCredit)
        Return Me.FindAll(AddressOf UsableCredit)
    End Function
    Public Function UsedCredits() As Generic.List(Of cCustomerCredit)
        Return Me.FindAll(AddressOf UsedCredit)
    End Function
    Private Shared Function UsableCredit(ByVal p_Credit As cCustomerCredit) As Boolean
        Return p_Credit.Used = False
    End Function
    Private Shared Function UsedCredit(ByVal p_Credit As cCustomerCredit) As Boolean
        Return p_Credit.Used
    End Function
End Class
