''' <summary>
''' Holds 135 text keys, valued 0 to 134, for member administration: person filters, CSV import
''' steps, exports, functions and e-mail validation. Each name becomes one key under ClubLedenbeheer
''' through GetEnumValues, so renaming a member changes its key while reordering only changes its
''' implicit value.
''' </summary>
Public Enum ClubLedenbeheer
    ActievePersonen
    AlPersoonMetDezeNaam
    AlleenFunctiesAanpassenBuitenKnvbScopeMelding
    AlleTeams
    BevestigenGebruiker
    BestandNietGoedGelezen
    BestandMinimaalDrie
    BekijkBevestigWijziging
    BevatDubbeleKolommen
    BijhorendePersonen
    Bijvoorbeeld
    Clubfunctie
    ClubfunctiesEnVeldpositiesVanPersoonFormat
    ClubfunctiesVanPersoonFormat
    ClubledenBijgewerkt
    ClublidBijgewerkt
    ClubledenInactief
    ClubledenBijgewerktWorden
    DeVolgendeVelden
    DubbeleFunctiesValidatieTekst
    EenPersoonBijgewerkt
    EenClublidToevoegen
    EenClublidInactief
    EenRelatieBijgewerkt
    Er
    ExporteerCompact
    ExporteerCompactTooltip
    ExporteerUitgebreid
    ExporteerUitgebreidTooltip
    FilterOpBasisgegevens
    FilterOpEigenschappen
    FilterOpEigenschappenAlleOpties
    ''' <summary>
    ''' The FilterOpEigenschappen members each get their own key; sharing a prefix does not group
    ''' them.
    ''' </summary>
    FilterOpEigenschappenBevat
    FilterOpEigenschappenIsGelijkAan
    FilterOpEigenschappenIsGevuld
    FilterOpEigenschappenIsLeeg
    FilterOpEigenschappenMinderOpties
    FilterOpFuncties
    FilterOpSeizoen
    FilterOpTeams
    FunctiesOpgeslagenTitel
    FunctiesOpgeslagenMelding
    GebruikerGekoppeldTeams
    GebruikerGekoppeldTeam
    Geen
    GeenGeldigeCsv
    GeenFunctie
    GeenTeam
    GeenTeamfunctieOptie
    GeenTeamfunctiesGevonden
    GenereerNieuwWachtwoord
    GekoppeldeTeamsGeenTeamfuncties
    Gepauzeerd
    GevondenDatums
    GevondenSpelersNietIndelen
    ImporterenMislukt
    InactievePersonen
    ''' <summary>
    ''' Ja and Nee repeat Algemeen.Ja and Algemeen.Nee; the differing enum name gives them their own
    ''' keys.
    ''' </summary>
    Ja
    KoppelAlleVerplichteVelden
    KoppelKolomnamen
    KoppelTeamnamen
    KoppelTeamfuncties
    KiesTeUploadenCsv
    KiesTeamUploadCsv
    KiesTeamImport
    LeeftijdVan
    Lid
    NaarGegevens
    Nee
    NietGebruiken
    NietSpelendLid
    NietTonenOpWebsite
    MagGeenPunt
    MeldingAspirantLid
    MeerdereExcelKolommen
    OntkoppelenInBasisgegevens
    OntkoppelWebsitegebruiker
    Onbekend
    PersonenZonderLeeftijdNegerenMelding
    PersoonFilterGeenResultatenMelding
    PersoonPositiesFunctiesBeschrijving
    PersoonGeanonimiseerdAVG
    SpelersToevoegen
    Standaard
    SecundairEmail
    SelecteerFuncties
    SelecteerTeams
    ''' <summary>
    ''' SpelendLid also exists in ClubContributieEnFacturatie; each enum keeps its own text.
    ''' </summary>
    SpelendLid
    Stapx
    Relatie
    RelatieBijgewerkt
    RelatiesSysteemToegevoegd
    RelatiesSysteemInactief
    RelatiesBijgewerktWorden
    ResetFilters
    Resultaten
    RijToevoegen
    Teamfunctie
    TeamfunctieFormatBlijven
    TeamfunctieNietVerwijderbaarMelding
    TeamfunctieToevoegen
    TeamfunctieFormatGewijzigd
    TeamfunctieOngewijzigd
    TeamfunctieFormatToegevoegd
    TeamfunctieGewijzigd
    TertiairEmail
    ''' <summary>
    ''' Tm is kept as spelled, so its key ends in ClubLedenbeheer.Tm.
    ''' </summary>
    Tm
    TonenBijTeaminformatieCbTekst
    PersonenBijgewerkt
    PersoonWijzigen
    PersoonToevoegen
    PersoonEigenschapTypeEnumBool
    PersoonEigenschapTypeEnumMultiLine
    PersoonEigenschapTypeEnumSingleLine
    PersoonSuccesToegevoegd
    PersoonSuccesGewijzigd
    PrimairEmail
    Uitgebreid
    VanDe
    Veldpositie
    VeldpositiesVanPersoonFormat
    VrijwilligerInactief
    Volgende
    VulAchternaam
    VulClubteam
    VulVoornaam
    VulGeldigeEmail
    VulGeldigGeboortedatum
    VulGeldigeSecundairEmail
    VulGeldigIban
    VulGeldigeTertiairEmail
    WijzigingCorrectImportAfronden
    ''' <summary>
    ''' ClubFunctieEnum, VeldPositieEnum and TeamFunctieEnum are enum members like the rest, giving
    ''' keys ending in those names, at values 132 to 134.
    ''' </summary>
    ClubFunctieEnum
    VeldPositieEnum
    TeamFunctieEnum
End Enum
