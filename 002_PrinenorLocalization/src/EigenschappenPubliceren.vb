''' <summary>
''' Has thirteen members numbered 0 to 12 by position, and the blank lines are skipped.
''' EigenschapPublicerenJa, Nee and Intern are 6, 7 and 8.
''' </summary>
Public Enum EigenschappenPubliceren
    AvgEigenschappenTitel
    OverigeEigenschappenTitel
    Eigenschap
    Publiceren
    Intern

    EigenschappenOpslaan
    EigenschapPublicerenJa
    EigenschapPublicerenNee
    EigenschapPublicerenIntern
    EigenschapIsInternHover

    PersoonlijkeEigenschapMelding
    PersoonJongerAvg
    PersoonJongerAvgEigenEigenschappen
End Enum
