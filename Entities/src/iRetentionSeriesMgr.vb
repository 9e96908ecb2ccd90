''' <summary>
''' Manages retention series data. One read returns a dsRetentionMgr data set. Three updates each
''' take one of its tables (schedule conditions, tasks or schedule) by reference and return a
''' dsRetentionMgr.
''' </summary>
Public Interface iRetentionSeriesMgr

    Function GetRetentionSeriesData() As dsRetentionMgr

    Function UpdateScheduleConditions(ByRef p_ScheduleConditions As dsRetentionMgr.RTSchedConditionsDataTable) As dsRetentionMgr

    Function UpdateRetentionTasks(ByRef p_Tasks As dsRetentionMgr.RetentionTasksDataTable) As dsRetentionMgr

    Function UpdateRetentionSchedule(ByRef p_Schedule As dsRetentionMgr.RetentionScheduleDataTable) As dsRetentionMgr

End Interface
