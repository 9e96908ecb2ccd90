' Hooks the SeminarTypes table's row-changing event inside the partial EvtMgmt class.
Imports System.Data.SqlClient
Imports PelriRel.VVData
Imports Entities.Enums

Partial Class EvtMgmt


#Region "---SeminarTypes---"
    Partial Public Class SeminarTypesDataTable
        ''' <summary>
        ''' The body is empty, so row changes on this table pass through with no added checks here.
        ''' </summary>
        Private Sub SeminarTypesDataTable_SeminarTypesRowChanging(sender As Object, e As SeminarTypesRowChangeEvent) Handles Me.SeminarTypesRowChanging

        End Sub
    End Class
#End Region

End Class
