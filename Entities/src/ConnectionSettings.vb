Public Enum ConnectionSettings

    ''' <summary>
    ''' Numbering starts at 1, so the default 0 matches no member.
    ''' </summary>
    Auto = 1 'As Automatic
    LAN = 2
    Internet = 3

End Enum
