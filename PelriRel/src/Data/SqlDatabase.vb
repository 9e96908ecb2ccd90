Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices

Namespace Data

    ''' <summary>Runs stored procedures against one SQL Server database.</summary>
    Public Interface ISqlDatabase
        Function CreateStoredProcedureCommand(storedProcedureName As String) As SqlCommand
        Function ExecuteReader(command As SqlCommand) As SqlDataReader
        Function ExecuteNonQuery(command As SqlCommand) As Integer
    End Interface

    ''' <summary>An ISqlDatabase over the connection string of the given name in the config file.</summary>
    Public Class SqlDatabase
        Implements ISqlDatabase

        Public Sub New(connectionStringName As String)
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(connectionStringName)
            If setting Is Nothing Then
                Throw New ConfigurationErrorsException("No connection string named " & connectionStringName & " in the config file.")
            End If
            _connectionString = setting.ConnectionString
        End Sub

        Public Function CreateStoredProcedureCommand(storedProcedureName As String) As SqlCommand Implements ISqlDatabase.CreateStoredProcedureCommand
            Dim command As New SqlCommand(storedProcedureName, New SqlConnection(_connectionString))
            command.CommandType = CommandType.StoredProcedure
            Return command
        End Function

        ''' <summary>The reader closes the command's connection when it is closed.</summary>
        Public Function ExecuteReader(command As SqlCommand) As SqlDataReader Implements ISqlDatabase.ExecuteReader
            command.Connection.Open()
            Return command.ExecuteReader(CommandBehavior.CloseConnection)
        End Function

        Public Function ExecuteNonQuery(command As SqlCommand) As Integer Implements ISqlDatabase.ExecuteNonQuery
            Using connection As SqlConnection = command.Connection
                connection.Open()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Private ReadOnly _connectionString As String
    End Class

    Public Module SqlExtensions

        <Extension()>
        Public Function AddWithValue(parameters As SqlParameterCollection, parameterName As String, value As Object, dbType As SqlDbType) As SqlParameter
            Dim parameter As SqlParameter = parameters.Add(parameterName, dbType)
            parameter.Value = If(value, DBNull.Value)
            Return parameter
        End Function

        <Extension()>
        Public Function Add(parameters As SqlParameterCollection, parameterName As String, direction As ParameterDirection, dbType As SqlDbType) As SqlParameter
            Dim parameter As SqlParameter = parameters.Add(parameterName, dbType)
            parameter.Direction = direction
            Return parameter
        End Function

        <Extension()>
        Public Function GetInt32(reader As SqlDataReader, name As String) As Integer
            Return reader.GetInt32(reader.GetOrdinal(name))
        End Function

        <Extension()>
        Public Function GetString(reader As SqlDataReader, name As String) As String
            Return Convert.ToString(reader(name))
        End Function

    End Module

End Namespace
