Imports System.Runtime.Serialization

''' <summary>
''' The record kept of the analysis requests made from one email address.
''' </summary>
<DataContract>
Public Class EmailAnalysisRequestEntry
End Class
