Imports PelriRel.ProGraphics.OptionsAnalyzer.Client

Module modStart

    Public Sub main()

        Dim cCheckForUpdates As New cCheckForUpdates

        Try
            '26/01/2010 - Check for updates before running the program
            If cCheckForUpdates.CheckProgramUpdates Then Return ' exit if Updates
            ' Reached only when no update is pending. Run blocks until the main window closes.
            Application.Run(New FrmMain)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Module
