Imports System.Data

Public Class SeminarGuestPricingRules

    Public Sub New()


    End Sub

    ''' <summary>
    ''' Every guest is charged guestPrice, less one guestPrice per discount. Example: 3 guests at 50
    ''' with 2 discounts totals 100.
    ''' </summary>
    Public Shared Function GetTotalGuestPrice(ByVal seminarId As Integer, ByVal guests As dsEvents.SeminarGuestRegistrationsDataTable, ByVal guestPrice As Decimal, ByRef custSvc As iCustSvcComms) As Decimal
        Dim guestRules As DataTable = getSpecialGuestRules(seminarId, custSvc)
        Dim totalGuestPrice As Decimal
        Dim numDiscounts As Integer

        'get the number of guests who qualify for special guest pricing
        'a guest qualifies only with an email address that does not belong to a subscriber.
        Dim numQualifyingGuests As Integer = getQualifyingGuestCount(guests, custSvc)

        'using non excluded guest count, call method to determine how many guests qualify to be discounted.
        numDiscounts = getNumDiscountsToApply(numQualifyingGuests, guestRules)

        ' guests.Count includes non-qualifying guests; only the discount count depends on
        ' qualification.
        totalGuestPrice = guests.Count * guestPrice - (guestPrice * numDiscounts)
        Return totalGuestPrice
    End Function

    Private Shared Function getSpecialGuestRules(ByVal seminarId As Integer, ByVal custSvc As iCustSvcComms) As DataTable
        'check for special rules for this seminar
        Return custSvc.GetSeminarGuestPricingRules(seminarId)
    End Function


    Public Shared Function getNumDiscountsToApply(ByVal numGuests As Integer, ByRef guestRules As DataTable) As Integer
        Dim numDiscounts As Integer
        If numGuests = 0 Then
            'the of quests to whom special pricing applies is zero, so get out
            Return 0
        End If
        ' Rules apply only when exactly one row comes back; none or several means no discount.
        If guestRules.Rows.Count <> 1 Then
            Return 0
        End If

        'make sure that the seminar is not excluded from special pricing..
        If Today > guestRules.Rows(0)("GuestDiscountDeadline") Then
            Return 0
        End If
        'now that we know what we are doing, handle based on discount rule.
        Select Case CInt(guestRules.Rows(0)("GuestDiscountRule")) - 1   'convert to zero base
            Case 0
                numDiscounts = 1  'one free guest per regular one
            Case 1
                numDiscounts = 1  'one guest for every two regular registrations
                ' Rule 2 is half the qualifying guests rounded up: 1 gives 1, 3 gives 2, 4 gives
                ' 2.
                If ((numGuests + 1) > 1) Then
                    numDiscounts = (numGuests + 1) \ 2
                End If
            Case Else
                'some other policy that is not yet allowed (no error since this could just be the data is not set up)
                numDiscounts = 0
        End Select
        Return numDiscounts
    End Function

    Public Shared Function getQualifyingGuestCount(ByRef guests As dsEvents.SeminarGuestRegistrationsDataTable, ByRef custSvc As iCustSvcComms) As Integer
        Dim numGuests As Integer = 0
        For Each thisGuest As dsEvents.SeminarGuestRegistrationsRow In guests
            ' Blank addresses never qualify. Each non-blank one costs a subscriber lookup.
            If thisGuest.EmailAddress <> "" Then
                If custSvc.DoesEmailAddressBelongToSubscriber(thisGuest.EmailAddress) = False Then
                    numGuests += 1
                End If
            End If
        Next
        Return numGuests
    End Function
End Class
