' Reads and writes seminar portfolio analysis requests through stored procedures, using the
' ISqlDatabase held by the class to create and run every command. Loading a seminar's requests
' runs two queries: first every analysis-to-stock pair for the seminar, then the analysis rows,
' and each row is joined in memory to its stock ids. Saving inserts the request, takes the new
' analysis id from an output parameter, and then replaces that analysis's stock list, so the
' insert has to finish before the stock calls. Staging codes come from a separate query.
Imports System.Data.SqlClient
Imports PelriRel.Data

Namespace Data
    Public Class PortfolioAnalysisRepository
        Implements IPortfolioAnalysisRepository

        ''' <summary>
        ''' Set once by a constructor and shared by all the query methods; every command in the
        ''' class is created and executed through it.
        ''' </summary>
        Private _sqlDatabase As ISqlDatabase

        ''' <summary>
        ''' Chains through the string constructor, so the database is built from the connection
        ''' string named "PortfolioAnalysis".
        ''' </summary>
        Public Sub New()
            MyClass.New("PortfolioAnalysis")
        End Sub

        Public Sub New(connectionStringName As String)
            MyClass.New(New SqlDatabase(connectionStringName))
        End Sub

        ''' <summary>
        ''' Lets callers supply their own ISqlDatabase instead of one built from a connection string
        ''' name.
        ''' </summary>
        Public Sub New(sqlDatabase As ISqlDatabase)
            _sqlDatabase = sqlDatabase
        End Sub

        Public Function GetAnalysisForSeminar(seminarId As Integer) As IEnumerable(Of AnalysisRequest) Implements IPortfolioAnalysisRepository.GetAnalysisForSeminar
            Dim result As New List(Of AnalysisRequest)
            ' Holds (PortfolioAnalysisId, StockId) pairs for the whole seminar. They are loaded
            ' first, so the second query can attach stocks without a query per analysis.
            Dim stocks As New List(Of KeyValuePair(Of Integer, Integer))

            Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("PortfolioAnalysisStocksBySeminarIdSelect")
                command.Parameters.AddWithValue("@SeminarId", seminarId, SqlDbType.Int)

                Using reader As SqlDataReader = _sqlDatabase.ExecuteReader(command)
                    While reader.Read
                        stocks.Add(New KeyValuePair(Of Integer, Integer)(reader.GetInt32("PortfolioAnalysisId"), reader.GetInt32("StockId")))
                    End While
                End Using
            End Using

            Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("PortfolioAnalysisBySeminarSelect")
                command.Parameters.AddWithValue("@SeminarId", seminarId, SqlDbType.Int)

                Using reader As SqlDataReader = _sqlDatabase.ExecuteReader(command)
                    While reader.Read
                        Dim portfolioAnalysisId As Integer = reader.GetInt32("PortfolioAnalysisId")

                        ' Filters the preloaded pairs by this row's id. For example, pairs
                        ' (7,101), (7,102) and (8,200) give analysis 7 the ids [101, 102]. An
                        ' analysis with no pairs gets an empty list. ToList fixes the result, so
                        ' later changes to stocks do not affect it.
                        Dim explicitStockIds As IEnumerable(Of Integer) = stocks.Where(Function(stock) stock.Key = portfolioAnalysisId).Select(Function(stock) stock.Value).ToList
                        ' The last constructor argument is always an empty string here.
                        Dim analysisRequest As New AnalysisRequest(reader.GetString("FirstName"), reader.GetString("LastName"), reader.GetString("Email"), reader.GetString("RegionCode"), explicitStockIds, "")

                        result.Add(analysisRequest)

                    End While
                End Using
            End Using

            Return result
        End Function

        Public Sub SaveSeminarAnalysisRequest(seminarAnalysisRequest As SeminarAnalysisRequest)
            Dim portfolioAnalysisId As Integer

            Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("SeminarPortfolioAnalysisInsert")
                command.Parameters.AddWithValue("@Email", seminarAnalysisRequest.Email, SqlDbType.VarChar)
                command.Parameters.AddWithValue("@FirstName", seminarAnalysisRequest.FirstName, SqlDbType.VarChar)
                command.Parameters.AddWithValue("@LastName", seminarAnalysisRequest.LastName, SqlDbType.VarChar)
                command.Parameters.AddWithValue("@RegionCode", seminarAnalysisRequest.RegionCode, SqlDbType.Int)
                command.Parameters.AddWithValue("@SeminarId", seminarAnalysisRequest.SeminarId, SqlDbType.Int)
                ' Output parameter the insert procedure fills with the id of the new analysis row;
                ' the stock calls below need that id.
                command.Parameters.Add("@PortfolioAnalysisId", ParameterDirection.Output, SqlDbType.Int)

                _sqlDatabase.ExecuteNonQuery(command)

                ' The value is read only after ExecuteNonQuery, because output parameters are
                ' populated only once the command has run.
                portfolioAnalysisId = Convert.ToInt32(command.Parameters("@PortfolioAnalysisId").Value)
            End Using

            ' Removes any stock rows already linked to this id before the inserts below, so the
            ' stored list ends up matching seminarAnalysisRequest.Stocks exactly.
            Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("PortfolioAnalysisStockDelete")
                command.Parameters.AddWithValue("@PortfolioAnalysisId", portfolioAnalysisId, SqlDbType.Int)
                _sqlDatabase.ExecuteNonQuery(command)
            End Using

            ' Runs one insert per stock id, each as its own command. A duplicate id in Stocks is
            ' inserted twice.
            For Each stock As Integer In seminarAnalysisRequest.Stocks
                Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("PortfolioAnalysisStockInsert")
                    command.Parameters.AddWithValue("@PortfolioAnalysisId", portfolioAnalysisId, SqlDbType.Int)
                    command.Parameters.AddWithValue("@StockId", stock, SqlDbType.Int)
                    _sqlDatabase.ExecuteNonQuery(command)
                End Using
            Next
        End Sub

        Public Function GetStagingAnalysisCodes() As IEnumerable(Of String) Implements IPortfolioAnalysisRepository.GetStagingAnalysisCodes
            Dim result As New List(Of String)

            ' Any exception while reading is swallowed, so the caller gets whatever codes were
            ' read before the failure, possibly none.
            Try
                Using command As SqlCommand = _sqlDatabase.CreateStoredProcedureCommand("StagingAnalysisCodesSelect")
                    Using reader As SqlDataReader = _sqlDatabase.ExecuteReader(command)
                        While reader.Read
                            result.Add(reader.GetString("code"))
                        End While
                    End Using
                End Using
            Catch ex As Exception
            End Try

            Return result
        End Function

    End Class
End Namespace
