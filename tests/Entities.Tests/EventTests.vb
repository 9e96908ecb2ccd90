Public Class EventTests

    Private Shared Function Rules(ByVal rule As Integer, ByVal deadline As Date) As Data.DataTable
        Dim t As New Data.DataTable
        t.Columns.Add("GuestDiscountRule", GetType(Integer))
        t.Columns.Add("GuestDiscountDeadline", GetType(Date))
        t.Rows.Add(rule, deadline)
        Return t
    End Function

    ' Guest discounts follow the seminar's rule until its deadline.
    <Fact>
    Public Sub GuestDiscountsFollowTheSeminarRule()
        Assert.Equal(1, SeminarGuestPricingRules.getNumDiscountsToApply(3, Rules(1, Today.AddDays(5))))
        Assert.Equal(2, SeminarGuestPricingRules.getNumDiscountsToApply(3, Rules(2, Today.AddDays(5))))
        Assert.Equal(0, SeminarGuestPricingRules.getNumDiscountsToApply(3, Rules(2, Today.AddDays(-1))))
        Assert.Equal(0, SeminarGuestPricingRules.getNumDiscountsToApply(0, Rules(1, Today.AddDays(5))))
        Assert.Equal(0, SeminarGuestPricingRules.getNumDiscountsToApply(3, New Data.DataTable))
    End Sub

    ' The guest step of a registration keeps its guest through its XML.
    <Fact>
    Public Sub GuestStepRoundTrips()
        Dim node As New Xml.XmlDocument
        node.LoadXml(String.Format("<action type='x' stepOrder='1'>{0}</action>", New cAddGuestsToRegAction With {.RegistrationID = 5, .FirstName = "Ann"}.MyElements()))
        Dim guest As New cAddGuestsToRegAction
        guest.Init(node.DocumentElement)
        Assert.Equal(5, guest.RegistrationID)
        Assert.Equal("Ann", guest.FirstName)
    End Sub

End Class
