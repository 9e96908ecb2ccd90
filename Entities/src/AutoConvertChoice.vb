''' <summary>
''' Immutable record of one auto-convert option for a trial: the constructor sets all six values
''' once, and they are exposed only through read-only properties. PluginTrialConverter matches
''' AutoConvertOptionId against a subscription's auto-conversion entries, then follows
''' SubItemPriceId to a ProductFrequencyPrice to find the product type a trial converts into. That
''' lookup does not read TrialProductTypeId, DiscountId, DefaultChoice or ChoiceAvailable.
''' </summary>
Public Class AutoConvertChoice
    Private ReadOnly _autoConvertOptionId As Integer
    Private ReadOnly _trialProductTypeId As Integer
    Private ReadOnly _subItemPriceId As Integer
    Private ReadOnly _discountId As Integer
    Private ReadOnly _defaultChoice As Boolean
    Private ReadOnly _choiceAvailable As Boolean

    Public Sub New(ByVal autoConvertOptionId As Integer, ByVal trialProductTypeId As Integer, ByVal subItemPriceId As Integer, ByVal discountId As Integer, ByVal defaultChoice As Boolean, ByVal choiceAvailable As Boolean)
        _autoConvertOptionId = autoConvertOptionId
        _trialProductTypeId = trialProductTypeId
        _subItemPriceId = subItemPriceId
        _discountId = discountId
        _defaultChoice = defaultChoice
        _choiceAvailable = choiceAvailable
    End Sub

    Public ReadOnly Property AutoConvertOptionId() As Integer
        Get
            Return _autoConvertOptionId
        End Get
    End Property

    Public ReadOnly Property TrialProductTypeId() As Integer
        Get
            Return _trialProductTypeId
        End Get
    End Property

    Public ReadOnly Property SubItemPriceId() As Integer
        Get
            Return _subItemPriceId
        End Get
    End Property

    Public ReadOnly Property DiscountId() As Integer
        Get
            Return _discountId
        End Get
    End Property

    Public ReadOnly Property DefaultChoice() As Boolean
        Get
            Return _defaultChoice
        End Get
    End Property

    Public ReadOnly Property ChoiceAvailable() As Boolean
        Get
            Return _choiceAvailable
        End Get
    End Property
End Class
