''' <summary>
''' PelriRel is 0, so it is the default for an unset value.
''' </summary>
Public Enum ThemeType
    PelriRel
    Classic
    Custom
End Enum
