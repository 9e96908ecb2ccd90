' Three data-contract entities for market access. MarketAccessProduct ties a product type and its
' kind to one MarketAccessRight plus a variable-pricing flag. MarketAccessRight is a pair of
' market id and access method id compared by value. MarketAccessTrial carries the same market and
' access method ids as plain fields, with a flag marking the primary right.
Imports System.Runtime.Serialization
<DataContract()> _
Public Class MarketAccessProduct
    <DataMember()> _
     Public Property ProductTypeId As Integer
    <DataMember()> _
     Public Property MarketAccessRight As MarketAccessRight
    <DataMember()> _
     Public Property MarketAccessProductKind As Entities.MarketAccessProductKinds
    <DataMember()> _
    Public Property VariablePricingModel As Boolean

    Public Sub New(ByVal productTypeId As Integer, ByVal marketAccessProductKind As MarketAccessProductKinds, ByVal marketaccessRight As MarketAccessRight, ByVal variablePricingModel As Boolean)
        Me.ProductTypeId = productTypeId
        Me.MarketAccessProductKind = marketAccessProductKind
        Me.MarketAccessRight = marketaccessRight
        Me.VariablePricingModel = variablePricingModel
    End Sub

    ''' <summary>
    ''' Same as the four-argument form, with VariablePricingModel fixed to False.
    ''' </summary>
    Public Sub New(ByVal productTypeId As Integer, ByVal marketAccessProductKind As MarketAccessProductKinds, ByVal marketaccessRight As MarketAccessRight)
        Me.ProductTypeId = productTypeId
        Me.MarketAccessProductKind = marketAccessProductKind
        Me.MarketAccessRight = marketaccessRight
        Me.VariablePricingModel = False
    End Sub

End Class

<DataContract()> _
Public Class MarketAccessRight
    Implements IComparable(Of MarketAccessRight)

    <DataMember()> _
     Public Property DataMarketId As Integer
    <DataMember()> _
     Public Property AccessMethodId As Integer

    Public Sub New(ByVal dataMarketId As Integer, ByVal accessMethodId As Integer)
        Me.DataMarketId = dataMarketId
        Me.AccessMethodId = accessMethodId
    End Sub

    ''' <summary>
    ''' Counts the ids that differ rather than ordering the two rights: 0 when both match, 1 when
    ''' one matches, 2 when neither, and never negative. Example: (5, 3) against (5, 7) matches only
    ''' DataMarketId, so rate is 1 and the result is 2 - 1 = 1.
    ''' </summary>
    Public Function CompareTo(other As MarketAccessRight) As Integer Implements System.IComparable(Of MarketAccessRight).CompareTo
        Dim rate As Integer = 0
        If Me.DataMarketId = other.DataMarketId Then
            rate += 1
        End If
        If Me.AccessMethodId = other.AccessMethodId Then
            rate += 1
        End If
        Return 2 - rate
    End Function
    ''' <summary>
    ''' Value equality on both ids; Nothing or any object that is not a MarketAccessRight yields
    ''' False.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim MarketAccessRightToCompare As MarketAccessRight = TryCast(obj, MarketAccessRight)

        If Not MarketAccessRightToCompare Is Nothing Then
            Return (MarketAccessRightToCompare.AccessMethodId = Me.AccessMethodId AndAlso MarketAccessRightToCompare.DataMarketId = Me.DataMarketId)
        End If

        Return False
    End Function

    ''' <summary>
    ''' Both operators delegate to Equals on the left operand, so the left operand must not be
    ''' Nothing; a Nothing right operand gives not equal.
    ''' </summary>
    Public Shared Operator =(ByVal obj1 As MarketAccessRight, ByVal obj2 As MarketAccessRight) As Boolean
        Return obj1.Equals(obj2)
    End Operator

    Public Shared Operator <>(ByVal obj1 As MarketAccessRight, ByVal obj2 As MarketAccessRight) As Boolean
        Return (obj1.Equals(obj2) = False)
    End Operator

End Class

<DataContract()> _
Public Class MarketAccessTrial
    <DataMember()> _
     Public Property TrialProductTypeId As Integer

    <DataMember()> _
     Public Property MarketId As Integer

    <DataMember()> _
     Public Property AccessMethodId As Integer

    <DataMember()> _
     Public Property PrimaryAccessRight As Boolean

    Public Sub New(ByVal trialProductTypeId As Integer, ByVal marketId As Integer, ByVal accessMethodId As Integer, ByVal primaryAccessRight As Boolean)
        Me.TrialProductTypeId = trialProductTypeId
        Me.MarketId = marketId
        Me.AccessMethodId = accessMethodId
        Me.PrimaryAccessRight = primaryAccessRight
    End Sub
End Class
