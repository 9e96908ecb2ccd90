' Describes one search condition and produces both its SQL text and the SqlParameter carrying its
' value. A condition has a parameter name, operator, value, AND/OR flag and column. The value
' never enters the SQL text: WhereSnippet refers to it as @name and SQLParam supplies it. The
' "contains" and "begins with" operators become LIKE, with wildcards added to the value.
Imports System.Data.SqlClient

<Serializable()> _
Public Class cSearchParam
    Private m_ParamName As String
    Private m_Paramvalue As Object
    Private m_Operator As String
    Private m_AndParam As Boolean
    Private m_ColumnName As String
    ''' <summary>
    ''' This overload uses the parameter name as the column name as well.
    ''' </summary>
    Public Sub New(ByRef p_Name As String, ByRef p_Operator As String, ByRef p_Value As Object, ByVal p_Anded As Boolean)
        m_ParamName = p_Name
        m_Operator = p_Operator
        m_Paramvalue = p_Value
        m_AndParam = p_Anded
        m_ColumnName = p_Name
    End Sub
    Public Sub New(ByRef p_Name As String, ByRef p_Operator As String, ByRef p_Value As Object, ByVal p_Anded As Boolean, ByVal p_ColumnName As String)
        m_ParamName = p_Name
        m_Operator = p_Operator
        m_Paramvalue = p_Value
        m_AndParam = p_Anded
        m_ColumnName = p_ColumnName
    End Sub
    Public ReadOnly Property IsAnded() As Boolean
        Get
            Return m_AndParam
        End Get
    End Property
    Public ReadOnly Property Name() As String
        Get
            Return m_ParamName
        End Get
    End Property
    Public ReadOnly Property Value() As Object
        Get
            Return m_Paramvalue
        End Get
    End Property
    Public ReadOnly Property WhereSnippet() As String
        Get
            Dim p_Where As String
            ' A PhoneNumber condition matches customers through a subquery over both phone
            ' columns, and "<>" requires that neither column equals the value. "contains" and
            ' "begins with" produce the same text and differ only in the wildcards SQLParam adds.
            ' The operator match here is case-sensitive, and an unlisted operator returns Nothing.
            If m_ColumnName = "PhoneNumber" Then
                Select Case m_Operator
                    Case "="
                        p_Where = String.Format("CustomerID in (select customerID FROM CustPhoneNumbersAll where @{0} in (PhoneNumber, Phone2))", m_ParamName)

                    Case "<>"
                        p_Where = String.Format("CustomerID in (select customerID FROM CustPhoneNumbersAll where @{0} <> PhoneNumber and @{0} <> Phone2)", m_ParamName)

                    Case "contains"
                        p_Where = String.Format("CustomerID in (select customerID FROM CustPhoneNumbersAll where PhoneNumber like @{0} or Phone2 like @{0})", m_ParamName)

                    Case "begins with"
                        p_Where = String.Format("CustomerID in (select customerID FROM CustPhoneNumbersAll where PhoneNumber like @{0} or Phone2 like @{0})", m_ParamName)

                End Select
            Else
                p_Where = m_ColumnName & " " & SQLOperator & " @" & m_ParamName
            End If
            Return p_Where
        End Get
    End Property
    Public ReadOnly Property SQLParam() As SqlParameter
        Get
            Dim p_Value As String
            ' Example: value "555" with "contains" or "like" becomes "%555%", and with "begins
            ' with" becomes "555%". Other operators pass the value unchanged.
            Select Case m_Operator.ToUpper
                Case "CONTAINS"
                    p_Value = "%" & m_Paramvalue & "%"
                Case "LIKE"
                    p_Value = "%" & m_Paramvalue & "%"
                Case "BEGINS WITH"
                    p_Value = m_Paramvalue & "%"
                Case Else
                    p_Value = m_Paramvalue
            End Select
            Dim p_Param As New SqlParameter
            p_Param.ParameterName = "@" & m_ParamName
            p_Param.Value = CType(p_Value, String)
            p_Param.SourceColumn = m_ColumnName
            ' The SQL type is chosen from the original value's runtime type: an Int32 gives Int,
            ' and anything else gives VarChar with size -1 (max). A Nothing value throws
            ' NullReferenceException at GetType.
            Select Case m_Paramvalue.GetType.ToString
                Case "System.Int32"
                    p_Param.SqlDbType = SqlDbType.Int
                Case Else
                    p_Param.SqlDbType = SqlDbType.VarChar
                    p_Param.Size = -1
            End Select
            Return p_Param

        End Get
    End Property
    ''' <summary>
    ''' Operators other than the two text forms pass through verbatim into WhereSnippet's SQL text.
    ''' </summary>
    Public ReadOnly Property SQLOperator() As String
        Get
            If m_Operator.ToUpper = "CONTAINS" Or m_Operator.ToUpper = "BEGINS WITH" Then
                Return "LIKE"
            Else
                Return m_Operator
            End If
        End Get
    End Property
End Class
