''' <summary>
''' Contract for prorating a billing change. Both methods take the original amount and paid period,
''' a new start date, amount and frequency; one extends the end date, the other keeps it.
''' </summary>
Public Interface IProrateProcessor
    Function GetProrateResultExtendingEndDate(originalAmountBilled As Decimal, originalPaidStartDate As Date, originalPaidEndDate As Date, originalExtendedEndDate As Date, newStartDate As Date, newAmountToBill As Decimal, newPaymentFrequency As Entities.PaymentFrequency) As Entities.ProrateResult
    Function GetProrateResultPreservingEndDate(originalAmountBilled As Decimal, originalPaidStartDate As Date, originalPaidEndDate As Date, originalExtendedEndDate As Date, newStartDate As Date, newAmountToBill As Decimal, newPaymentFrequency As Entities.PaymentFrequency) As Entities.ProrateResult
End Interface
