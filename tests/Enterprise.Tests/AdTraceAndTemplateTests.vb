Imports Xunit

Public Class AdvertisementTests

    <Fact>
    Public Sub Ad_IsShownWhenEveryRulePasses()
        Dim ad = New Advertisement With {.RequirementsToShowAdToUser = {New UserIsEliteRule(False), New AccessRequirementRule(3, False)}}
        Assert.True(ad.GetAccessRequirementsAreSatisfied(New AdUser(1, 8UL, True, False)))
        Assert.False(ad.GetAccessRequirementsAreSatisfied(New AdUser(1, 7UL, True, False)))
        Assert.False(ad.GetAccessRequirementsAreSatisfied(New AdUser(1, 8UL, False, False)))
    End Sub

    <Fact>
    Public Sub Rules_InverseFormsAndAnAdWithoutRules()
        Assert.True(New Advertisement().GetAccessRequirementsAreSatisfied(New AdUser(1, 0UL, False, False)))
        Assert.True(New UserHasAnnualSubscriptionRule(True).GetThisRulePasses(New AdUser(1, 0UL, False, False)))
        Assert.False(New UserHasAnnualSubscriptionRule(True).GetThisRulePasses(New AdUser(1, 0UL, False, True)))
        Assert.True(New AccessRequirementRule(63, False).GetThisRulePasses(&H8000000000000000UL))
        Assert.True(New AccessRequirementRule(2, True).GetThisRulePasses(8UL))
    End Sub

End Class

Public Class TraceAndTemplateTests

    <Fact>
    Public Sub TemplatedContent_FillsFieldsInEitherDelimiterAndAnyCase()
        Dim content = New TemplatedContent("Dear %%Name%%, your ***PLAN*** plan at %%price%% starts %%start%%.")
        content.SetTemplateField("name", "Ann")
        content.SetTemplateField("Plan", "Gold")
        content.SetTemplateField("NAME", "Ann Lee")
        content.SetTemplateField("Price", "$0.99")
        Assert.Equal("Dear Ann Lee, your Gold plan at $0.99 starts %%start%%.", content.GetTemplateOutput())
    End Sub

    <Fact>
    Public Sub EnterpriseTraceSource_IsOneSharedSourceWritingToItsConfiguredListeners()
        Dim source = EnterpriseTraceSource.Instance
        Assert.Same(source, EnterpriseTraceSource.Instance)

        source.TraceEvent(TraceEventType.Warning, 7, "order 9001 priced")
        Assert.Contains(RecordingListener.Lines, Function(l) l.Contains("PelriRel.Enterprise Warning: 7 : order 9001 priced"))
    End Sub

End Class

''' <summary>Keeps what the configured "PelriRel.Enterprise" source writes (see App.config).</summary>
Public Class RecordingListener
    Inherits TraceListener

    Public Shared ReadOnly Lines As New List(Of String)
    Private _line As String = ""

    Public Overrides Sub Write(message As String)
        _line &= message
    End Sub

    Public Overrides Sub WriteLine(message As String)
        SyncLock Lines
            Lines.Add(_line & message)
        End SyncLock
        _line = ""
    End Sub

End Class
