''' <summary>
''' Has six members numbered 0 to 5. AlleTeams is 0, which is also the value of an unassigned
''' variable.
''' </summary>
Public Enum FsSelecteerCompetitie
    AlleTeams
    GeenCompetitieGevonden
    KiesSeizoen
    KiesCompetitie
    NietOfficieleCompetities
    OfficieleCompetities
End Enum
