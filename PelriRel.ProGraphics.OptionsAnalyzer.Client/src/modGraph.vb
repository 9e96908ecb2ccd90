' Remembers the titles of the chart series that are visible, so that custom series such as
' trendlines can be shown again after the chart is refreshed. SetVisibleLines takes a snapshot
' from a chart, IsLineVisible checks a title against the latest snapshot, and ClearVisibleSeries
' resets it. The array always has at least one slot, and an empty slot 0 with an upper bound of 0
' means no titles are stored.
Imports Steema.TeeChart

Module modGraph
    Private m_strVisibleSeries(0) As String

    Public Sub ClearVisibleSeries()
        ReDim m_strVisibleSeries(0)
    End Sub
    
    ''' <summary>
    ''' Returns the module's own array rather than a copy, so callers see later snapshots and any
    ''' changes they make to it.
    ''' </summary>
    Public ReadOnly Property VisibleSeries() As String()
        Get
            Return m_strVisibleSeries
        End Get
    End Property

    ' Sets the current visible series in a chart - used to reset custom 
    ' series (eg trendlines) after the chart has been refreshed
    Public Sub SetVisibleLines(ByVal p_chart As TChart)
        Dim intCount As Integer

        ' Each call replaces the previous snapshot.
        ReDim m_strVisibleSeries(0)

        With p_chart
            For intCount = 0 To .Series.Count - 1
                If .Series(intCount).Visible Then
                    ' The first visible title fills the empty slot 0, and each later title grows
                    ' the array by one slot. For example, three visible series end with upper
                    ' bound 2.
                    If m_strVisibleSeries.GetUpperBound(0) = 0 And Len(m_strVisibleSeries(0)) = 0 Then
                        m_strVisibleSeries(m_strVisibleSeries.GetUpperBound(0)) = .Series(intCount).Title
                    Else
                        ReDim Preserve m_strVisibleSeries(m_strVisibleSeries.GetUpperBound(0) + 1)
                        m_strVisibleSeries(m_strVisibleSeries.GetUpperBound(0)) = .Series(intCount).Title
                    End If
                End If
            Next
        End With
    End Sub

    Public Function IsLineVisible(ByVal p_strName As String) As Boolean
        Dim intCount As Integer

        ' Scans the stored titles in order and stops at the first exact match; with no match the
        ' function returns its default of False.
        For intCount = 0 To m_strVisibleSeries.GetUpperBound(0)
            If p_strName = m_strVisibleSeries(intCount) Then
                IsLineVisible = True
                Exit For
            End If
        Next

    End Function

    ' Checks if any series on the chart are visible
   Public ReadOnly Property NumSeriesVisible(ByVal p_chart As TChart) As Integer
      Get
         Dim intCount As Integer
         Dim intNum As Integer

         With p_chart
            For intCount = 0 To .Series.Count - 1
               ' Counts visible series directly on the given chart, independent of the stored
               ' snapshot.
               If .Series(intCount).Visible Then intNum += 1
            Next
            NumSeriesVisible = intNum
         End With
      End Get
   End Property
End Module
