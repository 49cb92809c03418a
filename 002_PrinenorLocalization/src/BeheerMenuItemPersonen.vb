''' <summary>
''' Fourteen text keys, valued 0 to 13, for maintaining the who-is-who page of club and team
''' functions.
''' </summary>
Public Enum BeheerMenuItemPersonen
    SelecteerWieIsWie
    WiePaginaNietOpgeslagen
    ClubEnTeamFuncties
    KiesCategorie
    RijToevoegen
    WijzigingenOpslaan
    KiesFunctie
    BijClublidGeenFunctie
    GeenRechten
    GeenRechtenTotWieIsWie
    Gewijzigd
    WieIsWieGewijzigd
    ClubledenCategorie
    XMeer
End Enum
