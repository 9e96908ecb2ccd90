Imports System.Runtime.Serialization

''' <summary>
''' A table of the analysis result (company names, RS, RT, RV, VST), carried in
''' PortfolioAnalysisResult.
''' </summary>
<Serializable, DataContract>
Public Class AnalysisTable
End Class
