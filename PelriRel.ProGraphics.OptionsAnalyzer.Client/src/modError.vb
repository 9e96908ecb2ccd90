Imports System.Text
Imports System.IO

Module modError
    ''' <summary>
    ''' Every error is logged. Its message is also shown in a modal box unless p_bShowMessage is
    ''' False.
    ''' </summary>
    Public Sub HandleError(ByVal p_ex As Exception, _
      Optional ByVal p_bShowMessage As Boolean = True)

        Dim sError As New StringBuilder(64)

        With sError
            .Append("The following error has occurred:")
            .Append(vbNewLine)
            .Append(p_ex.Message)
        End With

        LogError(p_ex)


        If p_bShowMessage Then
            MsgBox(sError.ToString(), MsgBoxStyle.Critical, "Options Analyzer 7")
        End If
    End Sub


    Private Sub LogError(ByVal p_ex As Exception)

        ' The log file sits in the current user's application data folder and grows without limit.
        Dim ErrorLogPath As String = FileIO.SpecialDirectories.CurrentUserApplicationData() & "\" & "OptionsAnlayzerLog.txt"
        Dim writer As StreamWriter

        Dim sLogMessage As New StringBuilder(64)


        ' Failures while logging are swallowed, so reporting one error cannot raise another.
        Try
            With sLogMessage
                ' Each line holds local time, message and source; the stack trace is not written.
                .Append(System.DateTime.Now.ToString())
                .Append(" - ")
                .Append(p_ex.Message)
                .Append(" ")
                .Append(p_ex.Source)
            End With

            'create a new text log file
            'if one does not already exist
            If Not File.Exists(ErrorLogPath) Then

                writer = File.CreateText(ErrorLogPath)
            Else
                ' Open log file (appends to existing file)
                writer = File.AppendText(ErrorLogPath)
            End If

            ' Write error to text file
            writer.WriteLine(sLogMessage.ToString())
            writer.Close()

        Catch ex As Exception
            'ignore any errors encountered while
            'trying to log the current error.
        Finally
            If Not writer Is Nothing Then
                writer.Close()
            End If
        End Try

    End Sub

End Module
