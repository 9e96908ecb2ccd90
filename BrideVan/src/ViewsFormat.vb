' Views content format, Html or Xaml, serializable as a data contract.
Imports System.Runtime.Serialization

<DataContract>
Public Enum ViewsFormat
    <EnumMember>
    Html
    <EnumMember>
    Xaml
End Enum
