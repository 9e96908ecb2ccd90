''' <summary>
''' Grid colour themes numbered from 1, so 0 matches no member.
''' </summary>
Public Enum GridThemes
    RealTime = 1
    Classic = 2
    Custom = 3
End Enum
