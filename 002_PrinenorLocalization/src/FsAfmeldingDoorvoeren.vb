''' <summary>
''' Has twenty-six members numbered 0 to 25, with no gaps at the blank lines.
''' WedstrijdenTrainingenVrijwilligers, WedstrijdenTrainingen and Vrijwilligersdiensten are 9, 10
''' and 11. Onbekend is last at 25, so an unassigned variable holds Reden (0), not Onbekend.
''' </summary>
Public Enum FsAfmeldingDoorvoeren
    Reden

    Gewijzigd
    AfmeldingenGewijzigd
    AfwezigVoor
    Mislukt
    OpslaanAfmeldingMislukt
    Verwijderd
    AfmeldingVerwijderd
    VerwijderenAanmeldingMislukt

    WedstrijdenTrainingenVrijwilligers
    WedstrijdenTrainingen
    Vrijwilligersdiensten

    Heden
    BegindatumNieuwerEinddatum
    GeefReden
    WaarvoorAfwezig
    Afmeldingen
    NieuweAfmelding
    Toelichting
    ToelichtingSpeler
    ToelichtingTrainer

    AfmeldingOpDag
    VanafdatumNietIngevuld
    TotdatumNietIngevuld

    ZekerAfmeldingVerwijderen

    Onbekend
End Enum
