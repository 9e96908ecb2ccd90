''' <summary>
''' Time contract: current and latest TimeIDs, the last post-processed time, and time data either
''' compressed as bytes or as a dsTime.
''' </summary>
Public Interface iTimeBus

    Function GetLatestVideoTimeId(country As PelriRel.RegionCode) As Integer

    Function GetCurrentTimeID() As Integer
    Function GetTimeCompressedDataSet() As Byte()
    Function GetLatestEodModeTimeId() As Integer
    Function GetLastPostProcessedTime() As DateTime
    Function GetTimeDataSet() As dsTime


End Interface
