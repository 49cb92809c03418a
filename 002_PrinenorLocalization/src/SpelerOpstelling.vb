''' <summary>
''' Declares one Integer enumeration of 75 members, numbered by position from 0 to 74.
''' </summary>
Public Enum SpelerOpstelling
    ToelichtingTrainer
    ToelichtingSpeler
    Kies
    GeenWedstrijdenGevonden
    WedstrijdenOp
    Competitie
    AanHetLaden
    OpstellingGebaseerdOp
    OpstellingSelectieOpgeslagen
    OpstellingPubliekGetoond
    ''' <summary>
    ''' OpstellingVorigeWedstr (10) and OpstellingVorigeWedstrijd (11) are distinct members; neither
    ''' is an alias of the other.
    ''' </summary>
    OpstellingVorigeWedstr
    OpstellingVorigeWedstrijd
    SelectieLegen
    SelectieLegenBevestigen
    Legen
    Toevoegen
    Speler
    Positie
    FormatiePreset
    ZichtbaarheidWebsite
    Wissels
    NietBeschikbaar
    OpmerkingenNaarTeam
    LaatsteBeoordeling
    PersoonNogGeenBeoordeling
    OpstellingVorigeWeek
    Close
    Staf
    VriendschappelijkeWedstrijd
    Afdrukken
    PlaatsOpmerkingen
    VindSpeler
    Publiek
    IngelogdeTeamleden
    Uitgeschakeld
    ActiveerViaTeam
    OpstellingVanTot
    OpstellingVanaf
    OpstellingTot
    OpstellingAltijdTonen
    Online
    MomenteelOffline
    SelectieOpslaan
    AantalWedstrijden
    AantalTrainingen
    BeschikbaarWedstrijden
    TrainingAanwezigheid
    AanwezigheidSpeler
    AantalTrainingenAanwezig
    SpelerAlGeselecteerd
    PaginaGewijzigd
    ''' <summary>
    ''' From here on, each base member is followed by its Afkorting member, which is therefore one
    ''' higher: Spits is 51 and SpitsAfkorting 52, Keeper is 63 and KeeperAfkorting 64. Keeping each
    ''' pair adjacent preserves that offset.
    ''' </summary>
    Spits
    SpitsAfkorting
    AanvallendeMiddenvelder
    AanvallendeMiddenvelderAfkorting
    Middenvelder
    MiddenvelderAfkorting
    VerdedigendeMiddenvelder
    VerdedigendeMiddenvelderAfkorting
    Verdediger
    VerdedigerAfkorting
    LaatsteMan
    LaatsteManAfkorting
    Keeper
    KeeperAfkorting
    Links
    LinksAfkorting
    LinksCentraal
    LinksCentraalAfkorting
    Centraal
    CentraalAfkorting
    RechtsCentraal
    RechtsCentraalAfkorting
    Rechts
    RechtsAfkorting
End Enum
