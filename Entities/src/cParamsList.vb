' Collects search parameters and turns them into a SQL WHERE clause plus matching SqlParameters.
' AND-ed parameters are grouped in parentheses, and OR-ed ones are appended after the group.
' WhereClause and AddParams walk the same list, so each @name in the clause has a parameter added
' to the command.
Imports System.Data.SqlClient

<Serializable()> _
Public Class cParamsList

    Private m_ParamsLIst As ArrayList = New ArrayList
    Public Sub AddParam(ByRef p_Param As cSearchParam)
        m_ParamsLIst.Add(p_Param)
    End Sub
    Public ReadOnly Property Parameters() As ArrayList
        Get
            Return m_ParamsLIst
        End Get
    End Property
    Public Sub Clear()
        m_ParamsLIst.Clear()
    End Sub
    ''' <summary>
    ''' Example: A and B AND-ed with C OR-ed gives "WHERE (A AND B)  OR C". An empty list gives
    ''' "WHERE " with nothing after it.
    ''' </summary>
    Public ReadOnly Property WhereClause() As String
        Get
            Dim p_Where As String = "WHERE **sAnds**"
            Dim p_Search As cSearchParam
            Dim p_sWhere As String = ""
            Dim p_sOrWhere As String = ""
            For Each p_Search In m_ParamsLIst
                If p_Search.IsAnded Then
                    p_sWhere &= " AND " & p_Search.WhereSnippet
                Else
                    p_sOrWhere &= " OR " & p_Search.WhereSnippet
                End If
                If Left(p_sWhere, 5) = " AND " Then
                    p_sWhere = p_sWhere.Substring(5)
                End If
                If Right(p_sWhere, 5) = " AND " Then
                    p_sWhere = p_sWhere.Replace(Right(p_sWhere, 5), "")
                End If
                If Right(p_sOrWhere, 4) = " OR " Then
                    p_sOrWhere = p_sOrWhere.Replace(Right(p_sOrWhere, 4), "")
                End If
            Next
            If p_sWhere.Length > 0 Then
                p_sWhere = "(" & p_sWhere & ")"
            End If
            p_Where = p_Where.Replace("**sAnds**", p_sWhere)
            If p_sOrWhere.Length > 0 Then
                p_Where = p_Where & " " & p_sOrWhere
            End If

            ' With no AND-ed parameters the text reads "WHERE   OR C", and this replacement turns
            ' it into "WHERE C".
            p_Where = p_Where.Replace("WHERE   OR ", "WHERE ")
            Return p_Where
        End Get
    End Property
    Public Sub AddParams(ByRef p_Command As SqlCommand)
        If m_ParamsLIst.Count > 0 Then
            Dim p_param As cSearchParam
            For Each p_param In m_ParamsLIst
                p_Command.Parameters.Add(p_param.SQLParam)
            Next
        End If
    End Sub
End Class
