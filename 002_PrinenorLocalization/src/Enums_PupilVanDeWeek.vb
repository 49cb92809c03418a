''' <summary>
''' Declares four Integer enumerations numbered by position from 0, each a separate type even where
''' member names repeat.
''' </summary>
Public Enum PupilVanDeWeek
    GeefBeginDatum
    GeefEindDatum
    GeefGeldigeDatums
    GeefStartDatum
    GeefSpelerOp
    Annuleren
End Enum

Public Enum PupilVanDeWeekOverzicht
    BtnToevoegenTekst
    Speler
    Datum
    Wedstrijd
    GeenPupilVanDeWeek
    HypWijzigenLinkTekst
    BekijkEerderePupilVDWeek
    PVDWWedstrijd
    LbVerwijderConfirm
    LbVerwijderTekst
    Leeftijd
    SpelerVan
    ''' <summary>
    ''' Goals is 12 here, while PupilVanDeWeekWidget.Goals is 2; the two belong to different types,
    ''' and converting one to the other through Integer does not map it onto the same-named member.
    ''' </summary>
    Goals
    Assists
    DoelpuntenVoor
    DoelpuntenTegen
    OverzichtPVDW
    PVDW
    Tm
    Tegen
    OpgeslagenMeldingTekst
    OpgeslagenMeldingTitel
    VerwijderdMeldingTekst
    VerwijderdMeldingTitel
End Enum

Public Enum PupilVanDeWeekWidget
    GeenPupilGevonden
    LeeftijdOnbekend
    Goals
    Assists
    DptVoor
    Wedstr
    DptTegen
End Enum

Public Enum PupilToevoegenWijzigenControl
    DatumVanaf
    DatumTot
    Speler
    Spelerfoto
    UploadenDirectNaToevoegen
    Wedstrijd
    SelecteerEenWedstrijd
    ExtraSpelerInformatie
    KorteInleiding
End Enum
