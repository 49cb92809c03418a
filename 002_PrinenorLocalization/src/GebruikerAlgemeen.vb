''' <summary>
''' Has twenty-one members numbered 0 to 20. The four CmsMijnProfielTabsTekst members are 17 to 20,
''' and KiesEenGebruiker is 11. GebruikerVerwijderen gives its KiesEenGebruiker the value 3, so
''' numbers cannot be carried between these enums.
''' </summary>
Public Enum GebruikerAlgemeen
    Voornaam
    Tussenvoegsel
    Achternaam

    EmailGewijzigdMelding
    Gebruikersnaam
    GeenRechtenMelding
    Wachtwoord
    HerhaalWachtwoord
    Groepen
    KiesHieronderGroepen
    HogerGelegenGroep
    KiesEenGebruiker
    VulVoornaam
    VulAchternaam
    OpgegevenWachtwoorden
    MinimaalEenGroep
    GeefEenWachtwoordOp

    CmsMijnProfielTabsTekstEmailadres
    CmsMijnProfielTabsTekstWachtwoord
    CmsMijnProfielTabsTekstNotificaties
    CmsMijnProfielTabsTekstMultiFactor
End Enum
