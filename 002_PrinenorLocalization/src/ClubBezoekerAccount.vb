''' <summary>
''' Two keys, 0 and 1, for linking a visitor account to a club member.
''' </summary>
Public Enum ClubBezoekerAccount
    SelecteerClublidRelatie
    AnderAccountGekoppeld
End Enum
