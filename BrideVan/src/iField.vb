' Field contract: a column name, a parameter id, and a per-table validity check.
Imports System.Runtime.Serialization

Public Interface IField

    Property ColumnName() As String
    <DataMember>
    Property ParameterId() As Integer

    Function IsVaildForTable(table As TableTypes) As Boolean
End Interface
