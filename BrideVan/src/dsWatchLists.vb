Partial Class dsWatchLists
    Partial Class WatchListsDataTable

    End Class

End Class
