''' <summary>
''' Declares one Integer enumeration of 97 members, numbered by position from 0 to 96; names
''' repeated from other enumerations carry their own values here.
''' </summary>
Public Enum SpelerStatistieken
    BeginDatum
    EindDatum
    KiesEenSpeler
    TotaalOverzicht
    Gesp
    Gew
    Gel
    Verl
    DptVoor
    DptTegen
    Geel
    GeelRood
    Rood
    AanwTraining
    BeschWedstrijd
    GeenBegindatum
    FouteBegindatum
    GeenEinddatum
    FouteEinddatum
    Wedstrijd
    Eigenschappen
    RodeKaartenIn
    DubbelGeel
    RodeKaarten
    EigenDoelpunten
    EigenDoelpuntenGescoord
    AssistsGegevenIn
    DoelpuntenGescoordIn
    ''' <summary>
    ''' Assists is 28 here, against 13 in both Profiel and PupilVanDeWeekOverzicht, so a value only
    ''' has meaning together with its type.
    ''' </summary>
    Assists
    SelecteerEenSpeler
    Percentage
    AfwezigheidWedstrijden
    OverzichtRedenenAfwezig
    AfwezigheidTraining
    OverzichtRedenAfwezigTraining
    SpeeltijdSpeler
    MaximaalAantalTeSpelenMinuten
    GemaakteDpAs
    DoelpuntenAssists
    AantalGescoordeDpGegevenAs
    SpeeltijdPercentage
    Kaarten
    AantalKaarten
    GekregenKaarten
    BeoordelingPercentage
    SpelerBeoordelingen
    BeoordelingVerloopPeriode
    ''' <summary>
    ''' AantalWedstrijden is 47 here but 43 in SpelerOpstelling.
    ''' </summary>
    AantalWedstrijden
    BeschikbaarheidWedstrijd
    BeschikbaarheidBuitenSelectie
    AantalTrainingen
    TrainingAanwezigheid
    AanwezigheidPerMaand
    AfwezigheidPercentage
    AfwezigheidAantal
    Eigenschap
    BeoordelingWaardering
    SpeeltijdIn
    MinutenGespeeld
    WedstrijdenGespeeld
    Speeltijd
    SpeeltijdPerSpeler
    SpeeltijdOverPeriode
    DezeSpelerAnderElftal
    Afwezigheid
    WedstrijdenInzetbaar
    AanwezigheidPercentage
    TrainingAanwezigAfwezig
    AantalTrainingenAanwezigheid
    DoelpuntenAssistsOverPeriode
    GeleRodeKaarten
    PercentageGespeeld
    DoelpuntenGescoord
    AssistsGegeven
    EigenDoelpunt
    SpelerOnbekend
    EnkeleGeleKaart
    DubbeleGeleKaart
    RodeKaart
    GeleKaarten
    ''' <summary>
    ''' SchoolWerk through Schorsing occupy the contiguous values 80 to 89, followed by Aanwezig at
    ''' 90, Beschikbaar at 91 and Afwezig at 92; inserting a member among them shifts all later
    ''' values.
    ''' </summary>
    SchoolWerk
    NietAfgemeld
    TeLaat
    MeespelenTrainenAndereClub
    Afgemeld
    Ziek
    Blessure
    Vakantie
    Nationaal
    Schorsing
    Aanwezig
    Beschikbaar
    Afwezig
    WedstrijdenIn
    TrainingenIn
    WedstrijdenEnTrainingen
    Vrijwilligersdiensten
End Enum
