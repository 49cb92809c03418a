''' <summary>
''' Declares one Integer enumeration of eight members valued 0 to 7, so TeamInformatie is also the
''' default of an unassigned TeamMenuItem.
''' </summary>
Public Enum TeamMenuItem
    TeamInformatie
    Competitie
    Beker
    Vriendschappelijk
    UitslagenEnProgramma
    Topscorers
    Wedstrijdverslagen
    Voorbeschouwing
End Enum
