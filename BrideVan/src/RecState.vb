''' <summary>
''' Buy, Hold and Sell recommendation states, explicitly valued 0, 1 and 2.
''' </summary>
Public Enum RecState
    Buy = 0
    Hold = 1
    Sell = 2
End Enum
