Imports System.Data.Entity
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure
Imports PelriRel.Enterprise.Webcast
Imports Xunit

''' <summary>
''' Webcasts live in SQL Server, which the tests do not have: they check the region rule and that
''' the model's mapping loads and turns a query into SQL without opening a connection.
''' </summary>
<Collection("Configuration")>
Public Class WebcastTests

    <Fact>
    Public Sub Webcasts_AreValidOnlyForTheirLoadedRegions()
        Dim canadian = New Webcast.Webcast With {.WebCastId = 5}
        canadian.WebcastRegions.Add(New WebcastRegion With {.WebcastId = 5, .RegionId = RegionCode.Canada})
        Assert.True(IsValidForRegion(canadian, RegionCode.Canada))
        Assert.False(IsValidForRegion(canadian, RegionCode.US))
        Assert.False(IsValidForRegion(New Webcast.Webcast(), RegionCode.Canada))

        Dim race = New JockeyClubWebcast With {.JockeyClubWebCastId = 8}
        race.JockeyClubWebcastRegions.Add(New JockeyClubWebcastRegion With {.JockeyClubWebcastId = 8, .RegionId = RegionCode.US})
        Assert.True(IsValidForRegion(race, RegionCode.USA))
        Assert.False(IsValidForRegion(race, RegionCode.Canada))
    End Sub

    <Fact>
    Public Sub Model_LoadsItsMappingFromTheConnectionString()
        Using context As New WebcastModel()
            Dim workspace = CType(context, IObjectContextAdapter).ObjectContext.MetadataWorkspace
            Dim container = workspace.GetItems(Of EntityContainer)(DataSpace.CSpace).Single()
            Assert.Equal({"JockeyClubWebcastRegions", "JockeyClubWebcasts", "WebcastRegions", "Webcasts"}, container.EntitySets.Select(Function(s) s.Name).OrderBy(Function(n) n))

            Dim sql = context.Webcasts.Include("WebcastRegions").Where(Function(w) w.ShouldAdvertise).ToString()
            Assert.Contains("[dbo].[Webcast]", sql)
            Assert.Contains("[dbo].[WebcastRegion]", sql)
        End Using
    End Sub

End Class

''' <summary>
''' Under Mono the first URL encoding through System.Web (QueryStringInfo) swaps the configuration
''' system for one that no longer sees the test's connection strings. Entity Framework keeps the
''' ones it read first, so this fixture gives it the configuration before those tests run.
''' </summary>
Public Class EntityFrameworkConfigured
    Public Sub New()
        Database.SetInitializer(Of WebcastModel)(Nothing)
    End Sub
End Class

<CollectionDefinition("Configuration")>
Public Class ConfigurationCollection
    Implements ICollectionFixture(Of EntityFrameworkConfigured)
End Class
