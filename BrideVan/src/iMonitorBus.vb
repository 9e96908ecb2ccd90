' Monitor datasets fetched by user group, user or monitor id. One UpdateMonitors overload takes a
' SqlConnection and SqlTransaction, so the write runs on the caller's connection and transaction.
Imports System.Data.Common
Imports System.Data.SqlClient

Public Interface IMonitorBus

    Function GetAllMonitors(ByVal userGroup As Integer) As dsMonitors
    Function GetMonitors(ByVal userId As Integer) As dsMonitors
    Function GetMonitor(ByVal monitorId As Integer) As dsMonitors

    Sub UpdateMonitors(ByVal monitorsDataSet As dsMonitors)
    Sub UpdateMonitorState(ByVal monitorId As Integer, ByVal monitorState As Integer)
    Sub UpdateMonitors(connection As SqlConnection, transaction As SqlTransaction, ByVal monitorsDataSet As dsMonitors)
End Interface
