''' <summary>
''' Declares letter storage and batching: cLetterFile load and save, with SaveNewLetter returning an
''' Integer, and print and email batches built from a recipients DataTable for one letter id, plus
''' list, data source and email body lookups.
''' </summary>
Public Interface iLetterSvc
    Function GetLetterFileFromDB(ByVal p_letterID As Integer) As cLetterFile
    Sub SaveLetter(ByVal p_letter As cLetterFile)
    Function SaveNewLetter(ByVal p_letter As cLetterFile) As Integer
    Function SaveNewPrintBatch(ByVal p_recipients As DataTable, ByVal p_letterID As Integer) As Integer
    Function SaveNewEmailBatch(ByVal p_recipients As DataTable, ByVal p_letterID As Integer) As Integer

    Function GetDataTable(ByVal p_listSource As String, ByVal p_listSourceType As String) As DataTable
    Function GetLettersList(ByVal p_userID As Integer) As dsLetterData
    Function GetEmailBody(ByVal p_EntityID As Integer, ByVal p_EmailID As Integer) As String

End Interface
