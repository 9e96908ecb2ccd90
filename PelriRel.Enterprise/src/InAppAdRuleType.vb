''' <summary>
''' Kinds of in-app ad rules, numbered from 1, so zero matches no member.
''' </summary>
Public Enum InAppAdRuleType
    EliteUserRule = 1
    AnnualSubscriberRule = 2
    AccessRequirementRule = 3
End Enum
