''' <summary>
''' Has ten members numbered 0 to 9. After the blank line, WijzigTeam and KiesTeam are 8 and 9.
''' </summary>
Public Enum LaatsteUitslagWidget
    Middernacht
    Eigen
    Tegenstander
    Thuis
    Uit
    GeenUitslagGevonden
    Team
    UitslagenAfgelopenWeek

    WijzigTeam
    KiesTeam
End Enum
