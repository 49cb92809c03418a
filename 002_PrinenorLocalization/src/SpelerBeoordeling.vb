''' <summary>
''' Declares one Integer enumeration of 39 members, numbered by position from 0 to 38; many of them
''' are Titel and Tekst pairs placed next to each other.
''' </summary>
Public Enum SpelerBeoordeling
    BeoordelingTitel
    BeoordelingDatum
    BeoordelingDoor
    WijzigingenOpslaan
    GewijzigdMeldingTitel
    GewijzigdMeldingTekst
    MisluktMeldingTitel
    MisluktMeldingTekst
    BeoordelingTemplateGewijzigdMeldingTitel
    BeoordelingTemplateGewijzigdMeldingTekst
    BeoordelingTemplateMisluktMeldingTitel
    BeoordelingTemplateMisluktMeldingTekst
    TeamkoppelenGewijzigdMeldingTitel
    TeamkoppelenGewijzigdMeldingTekst
    TeamkoppelenTemplateMisluktMeldingTitel
    TeamkoppelenTemplateMisluktMeldingTekst
    SelecteerEenTemplate
    SelecteerEenSpeler
    SelecteerEenTeam
    BeoordelingVerwijderenConfirmMessage
    RFVDatumErrormessage
    CVDatumErrormessage
    BeoordelingNaamPlaceholder
    BeoordelerNaamPlaceholder
    BeoordelingExtraOpmerkingenPlaceholder
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so btnOpslaanText can also be written BtnOpslaanText,
    ''' and no second member differing only in case can be added; its value is 25.
    ''' </summary>
    btnOpslaanText
    btnAfdrukkenText
    SpelerBeoordelingOpgeslagenMeldingTitel
    SpelerBeoordelingOpgeslagenMeldingTekst
    SpelerBeoordelingGewijzigdMeldingTitel
    SpelerBeoordelingGewijzigdMeldingTekst
    SpelerBeoordelingMisluktMeldingTitel
    SpelerBeoordelingMisluktMeldingTekst
    SpelerBeoordelingVerwijderdMeldingTitel
    SpelerBeoordelingVerwijderdMeldingTekst
    SpelerBeoordelingVerwijderenMisluktMeldingTitel
    SpelerBeoordelingVerwijderenMisluktMeldingTekst
    BeoordelingMomentTitel
    NieuweBeoordeling
End Enum
