''' <summary>
''' iItem supplies an id and an item type; iCaption supplies a plain or culture-formatted caption.
''' </summary>
Public Interface iItem

    Property ID() As Integer
    ReadOnly Property ItemType() As ItemTypes

End Interface


Public Interface iCaption

    ReadOnly Property Caption() As String
    Function FormattedCaption(formatProvider As IFormatProvider) As String

End Interface
