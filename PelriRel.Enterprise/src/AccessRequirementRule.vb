''' <summary>
''' Tests one bit of a 64-bit product mask. The first constructor argument is a bit position that 2
''' ^ n turns into a mask, so position 3 gives 8, and a mask of 12 contains it. A true second
''' argument inverts the outcome. Both GetThisRulePasses overloads run the same check, on an
''' AdUser's Prodbit or on a raw value.
''' </summary>
Public Class AccessRequirementRule
    Implements IInAppAdRule

    Public Sub New(requiredMask As Integer, thisAccessBitMustBeFalse As Boolean)
        _requiredMask = requiredMask
        _thisAccessBitMustBeFalse = thisAccessBitMustBeFalse
    End Sub

    Private _requiredMask As Integer
    Private _thisAccessBitMustBeFalse As Boolean

    Private Function GetRequirementIsSatisfied(productMask As ULong) As Boolean
        Dim setTrue = False
        Dim bitMask As ULong = 2 ^ _requiredMask
        If (bitMask And productMask) = bitMask Then
            setTrue = True
        End If

        If _thisAccessBitMustBeFalse Then
            Return Not setTrue
        Else
            Return setTrue
        End If
    End Function

    Public Function GetThisRulePasses(user As AdUser) As Boolean _
        Implements IInAppAdRule.GetThisRulePasses
        Return GetRequirementIsSatisfied(user.Prodbit)
    End Function

    Public Function GetThisRulePasses(prodbit As UInt64) As Boolean
        Return GetRequirementIsSatisfied(prodbit)
    End Function
End Class
