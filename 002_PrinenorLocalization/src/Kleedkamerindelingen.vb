''' <summary>
''' Has sixteen members numbered 0 to 15. FoutOpslaan (1) and FoutBijOpslaan (10) are distinct
''' constants, and Vooraf and Achteraf end the list at 14 and 15.
''' </summary>
Public Enum Kleedkamerindelingen
    GeenKleedkamersAangemaakt
    FoutOpslaan
    NogEigenClubIngesteld
    Opslaan
    OverigeWedstrijdenOp

    Kies
    ThuiswedstrijdenGetoond
    UitTijdlijn
    Toevoegen

    SuccesUitIndeling
    FoutBijOpslaan

    KleedkamerBezetHouden
    Kleedkamerdeel
    HeleKleedkamer
    Vooraf
    Achteraf
End Enum
