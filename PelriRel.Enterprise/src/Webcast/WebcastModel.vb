' Entity Framework context for webcasts, Jockey Club webcasts and their region rows, using the
' WebcastModel connection string.
Imports System.Data.Entity

Namespace Webcast
Public Class WebcastModel
    Inherits DbContext
    Public Sub New()
        MyBase.New("name=WebcastModel")
        ' Region collections are not filled on access, so load them explicitly or region checks
        ' return False.
        Configuration.LazyLoadingEnabled = False
    End Sub
    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        ' Blocks Code First; the model must come from the mapping metadata named by the connection
        ' string.
        Throw New System.Data.Entity.Infrastructure.UnintentionalCodeFirstException()
    End Sub

    Public Property Webcasts As DbSet(Of Webcast)
    Public Property WebcastRegions As DbSet(Of WebcastRegion)
    Public Property JockeyClubWebcasts As DbSet(Of JockeyClubWebcast)
    Public Property JockeyClubWebcastRegions As DbSet(Of JockeyClubWebcastRegion)

End Class
End Namespace
