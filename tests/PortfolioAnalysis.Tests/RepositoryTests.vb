Imports System.Data.SqlClient
Imports PelriRel
Imports PelriRel.Data
Imports PelriRel.PortfolioAnalysis
Imports PelriRel.PortfolioAnalysis.Data
Imports Xunit

Public Class RepositoryTests

    ''' <summary>Records the commands run; output parameters get NewId; readers fail (no server).</summary>
    Private Class RecordingDatabase
        Implements ISqlDatabase

        Public ReadOnly Commands As New List(Of SqlCommand)
        Public Property NewId As Integer = 55

        Public Function CreateStoredProcedureCommand(storedProcedureName As String) As SqlCommand Implements ISqlDatabase.CreateStoredProcedureCommand
            Return New SqlCommand(storedProcedureName) With {.CommandType = CommandType.StoredProcedure}
        End Function

        Public Function ExecuteReader(command As SqlCommand) As SqlDataReader Implements ISqlDatabase.ExecuteReader
            Commands.Add(command)
            Throw New InvalidOperationException("No database server.")
        End Function

        Public Function ExecuteNonQuery(command As SqlCommand) As Integer Implements ISqlDatabase.ExecuteNonQuery
            Commands.Add(command)
            For Each parameter As SqlParameter In command.Parameters
                If parameter.Direction = ParameterDirection.Output Then parameter.Value = NewId
            Next
            Return 1
        End Function
    End Class

    <Fact>
    Public Sub SeminarRequestIsSavedWithItsStocks()
        Dim database As New RecordingDatabase()
        Dim request As New SeminarAnalysisRequest(12, New AnalysisRequest("Ann", "Lee", "ann@example.com", RegionCode.Canada, {101, 202}, "en-CA"))

        Call New PortfolioAnalysisRepository(database).SaveSeminarAnalysisRequest(request)

        Assert.Equal({"SeminarPortfolioAnalysisInsert", "PortfolioAnalysisStockDelete", "PortfolioAnalysisStockInsert", "PortfolioAnalysisStockInsert"},
                     database.Commands.Select(Function(command) command.CommandText))
        Dim insert As SqlParameterCollection = database.Commands(0).Parameters
        Assert.Equal("ann@example.com", insert("@Email").Value)
        Assert.Equal(SqlDbType.VarChar, insert("@Email").SqlDbType)
        Assert.Equal(2, Convert.ToInt32(insert("@RegionCode").Value))
        Assert.Equal(SqlDbType.Int, insert("@RegionCode").SqlDbType)
        Assert.Equal(12, insert("@SeminarId").Value)
        Assert.Equal(ParameterDirection.Output, insert("@PortfolioAnalysisId").Direction)
        Assert.Equal(SqlDbType.Int, insert("@PortfolioAnalysisId").SqlDbType)

        ' The new id from the insert keys the delete and every stock row.
        Assert.Equal(55, database.Commands(1).Parameters("@PortfolioAnalysisId").Value)
        Assert.Equal({55, 55}, database.Commands.Skip(2).Select(Function(command) CInt(command.Parameters("@PortfolioAnalysisId").Value)))
        Assert.Equal({101, 202}, database.Commands.Skip(2).Select(Function(command) CInt(command.Parameters("@StockId").Value)))
    End Sub

    <Fact>
    Public Sub StagingCodesAreEmptyWhenTheDatabaseFails()
        Dim database As New RecordingDatabase()

        Assert.Empty(New PortfolioAnalysisRepository(database).GetStagingAnalysisCodes())
        Assert.Equal("StagingAnalysisCodesSelect", database.Commands.Single().CommandText)
    End Sub

    <Fact>
    Public Sub SeminarReadsStopAtADatabaseFailure()
        Dim database As New RecordingDatabase()

        Assert.Throws(Of InvalidOperationException)(Function() New PortfolioAnalysisRepository(database).GetAnalysisForSeminar(12))
        Assert.Equal(12, database.Commands.Single().Parameters("@SeminarId").Value)
    End Sub

End Class
