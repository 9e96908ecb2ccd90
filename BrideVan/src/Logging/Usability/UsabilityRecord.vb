Imports PelriRel


Namespace Logging.Usability
''' <summary>
''' Record containing usability information for one usage event by one user.
''' </summary>
<Serializable>
Public Class UsabilityRecord

    ''' <summary>
    ''' Client-side Id of the user.
    ''' </summary>
    Public ReadOnly Property UserId As Integer

    ''' <summary>
    ''' Top-level TORTEVIO application.
    ''' </summary>
    Public ReadOnly Property UsabilityArea As UsabilityArea

    ''' <summary>
    ''' Region of the TORTEVIO application.
    ''' </summary>
    Public ReadOnly Property RegionId As RegionCode

    ''' <summary>
    ''' Time the user used the current area using the current region.
    ''' </summary>
    Public ReadOnly Property UsageTime As DateTime

    ''' <summary>
    ''' Values are fixed here, since read-only auto-properties can only be assigned in the
    ''' constructor. usageTime is stored as passed, so the caller decides its clock and time zone.
    ''' </summary>
    Public Sub New(userId As Integer, usabilityArea As UsabilityArea, regionId As RegionCode, usageTime As DateTime)
        Me.UserId = userId
        Me.UsabilityArea = usabilityArea
        Me.RegionId = regionId
        Me.UsageTime = usageTime
    End Sub
End Class
End Namespace
