''' <summary>
''' Declares the 79 text keys, valued 0 to 78, for calendar items, recurrence schedules and iCal
''' links; each name becomes a key under the Agenda enum.
''' </summary>
Public Enum Agenda
    VerkrijgTeamProgrammaICal
    ActiviteitenKalender
    ActiviteitenInCategorieOpDatum
    AgendaAlsIcal
    GeenActiviteitenOpDatum
    JaarTerug
    JaarVerder
    KopieerIcal
    LinkGekopieerdKlembord
    TienEerstVolgende
    ZekerAgendaItemVerwijderen
    KiesCategorie
    KiesDatum
    KiesItem
    GeenAgendaItemsGevonden
    AgendaItemVerwijderd
    ErIsGeenItemToegevoegd
    Wijzigen
    AgendaItemVerwijderen
    ''' <summary>
    ''' Algemeen here is a member, not the Algemeen enum; its key ends in Agenda.Algemeen.
    ''' </summary>
    Algemeen
    GeenRechtenItemWijzigen
    GeenItemVanType
    Content
    WeekWeken
    MaandMaanden
    JaarJaren
    VulBegindatum
    VulGeldigeBegindatum
    VulEinddatum
    VulGeldigEinddatum
    DatumEerderOfGelijk
    Categorie
    TerugkerendEvenement
    Herhaal
    Wekelijks
    Maandelijks
    Jaarlijks
    HerhaalIedere
    Periode
    ''' <summary>
    ''' Ma through Zo list weekday abbreviations Monday first, unlike AlgemeenTijd, whose full day
    ''' names start on Zondag.
    ''' </summary>
    Ma
    Di
    Wo
    Don
    Vr
    Za
    Zo
    HerhalenOp
    EersteWerkdagMaand
    EersteDagMaand
    LaatsteWerkdagMaand
    LaatsteDagMaand
    ExacteDag
    GeenRechtenAgendaItem
    GeenMenuItemType
    EindigtNa
    Instanties
    OfOp
    LetOp
    BijWijzigenSchedule
    BijVerwijderenSchedule
    AgendaItemGewijzigd
    AgendaScheduleVerwijderd
    Volgende
    ''' <summary>
    ''' VerwijderSchedule and VerwijderenSchedule, like WijzigenSchedule and BijWijzigenSchedule,
    ''' are distinct members, each with its own key.
    ''' </summary>
    VerwijderSchedule
    HerhalingsIntervalIncorrect
    GeenDagGeselecteerd
    GeenHerhalingsmoment
    GeenEindeSchedule
    VulTitelIn
    Tekst
    Primary
    AgendaItemAangemaakt
    BovenstaandeGegevens
    Aanmaken
    VanDeMaand
    WijzigenSchedule
    VerwijderenSchedule
    StartDatum
    EindDatum
End Enum
