''' <summary>
''' Shell themes RealTime and Classic, numbered 1 and 2 as in GridThemes.
''' </summary>
Public Enum ShellTheme
    RealTime = 1
    Classic = 2
End Enum
