Imports Xunit

''' <summary>
''' The user's folders the program writes (settings, grid layouts, reports, backups and the trade
''' server's saved trades), moved to a temporary folder for the tests and removed afterwards. Mono
''' finds the application data folder through XDG_CONFIG_HOME and the settings' folder through
''' XDG_DATA_HOME. Its registry, where FrmMain keeps the window's size, follows HOME as the process
''' started, which .ci/run sets.
''' </summary>
Public NotInheritable Class TemporaryProfile
    Implements IDisposable

    Private ReadOnly _folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "OptionsAnalyzer.Tests." & Guid.NewGuid().ToString("N"))
    Private ReadOnly _variables As New Dictionary(Of String, String)

    Public Sub New()
        For Each name In {"XDG_CONFIG_HOME", "XDG_DATA_HOME"}
            _variables(name) = Environment.GetEnvironmentVariable(name)
            Environment.SetEnvironmentVariable(name, IO.Path.Combine(_folder, name))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each variable In _variables
            Environment.SetEnvironmentVariable(variable.Key, variable.Value)
        Next
        IO.Directory.Delete(_folder, True)
    End Sub

End Class

<CollectionDefinition("Options Analyzer shared state")>
Public Class OptionsAnalyzerCollection
    Implements ICollectionFixture(Of TemporaryProfile)
End Class
