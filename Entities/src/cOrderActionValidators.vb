
''' <summary>
''' Holds checks on order actions; BillingActionHasItems copies the collection's actions into a list
''' and counts those whose Type is Billing and those whose Type is BillingItemAction.
''' </summary>
Public Class cOrderActionValidators

    Public Sub New()

    End Sub

    Public Function ValidateExtension() As Boolean

        Return True

    End Function

    Public Shared Function BillingActionHasItems(ByVal p_Actions As cOrderActionCollection) As Boolean
        Dim hasBillBundle As Boolean
        Dim hasBillItemAction As Boolean
        Dim retVal As Boolean

        Dim myList As List(Of cOrderActionBase) = New List(Of cOrderActionBase)

        For Each a As cOrderActionBase In p_Actions.Items
            myList.Add(a)
        Next

        Dim PredicateFind As Predicate(Of cOrderActionBase) = Function(a As cOrderActionBase) a.Type = "Billing"
        Dim count As Integer = myList.FindAll(PredicateFind).Count


        If count > 0 Then
            hasBillBundle = True
        End If

        Dim PredicateFind2 As Predicate(Of cOrderActionBase) = Function(a As cOrderActionBase) a.Type = "BillingItemAction"

        Dim count2 As Integer = myList.FindAll(PredicateFind2).Count

        If count2 > 0 Then
            hasBillItemAction = True
        End If
        ' A Billing action needs at least one BillingItemAction, while no Billing action passes,
        ' including an empty collection. For example, one Billing with zero BillingItemAction
        ' gives False.
        If hasBillBundle = True Then
            If hasBillItemAction Then
                retVal = True
            Else
                retVal = False
            End If
        Else
            retVal = True
        End If

        Return retVal
    End Function

End Class
