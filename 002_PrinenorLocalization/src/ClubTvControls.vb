''' <summary>
''' Declares 25 small enums, each numbered on its own from 0 in declaration order, with no explicit
''' values. Counting restarts in every enum, so a name repeated across enums carries unrelated
''' values. Agenda is 2 in both ClubTvAgenda and ClubTvApi only because of where it sits, while
''' Thuis is 49 in ClubTvApi but 19 in ClubTvControls. Converting a value from one of these enums to
''' another through its Integer therefore lands on a different member. A stored number stays valid
''' only while the members above it keep their order.
''' </summary>
Public Enum ClubTvAfbeelding
  AlleenVanToepassing
  AantalAfbeeldingenPerSlide
  ToonHeader
  Afbeeldingen
End Enum

Public Enum ClubTvAgenda
  KiesAgendaCategorie
  AantalAgendaItemsTonen
  Agenda
End Enum

''' <summary>
''' ClubTvApi is the largest enum here, with 67 members running from Afbeelding = 0 to Titel = 66.
''' ProgrammaKomendUur and ProgrammaKomendeUur are 22 and 23 here, while the same names in
''' ClubTvProgramma are 8 and 9.
''' </summary>
Public Enum ClubTvApi
  Afbeelding
  GeenAfbeeldingenIngesteld
  Agenda
  DatumNietBereikt
  GeenItemsGevonden
  RssWordGeladen
  Nieuws
  GeenNieuwsItems
  OnzeClubWinkelNietGeactiveerd
  OpgehaaldDoorOnzeClub
  GratisSponsorenSparen
  ScanMetJaltavikApp
  SponsorToppers
  TotNuToeGespaard
  NieuweAanmeldingen
  BassisSpelers
  WisselSpelers
  Staf
  NogGeenOpstellingBekend
  TeamNietGevonden
  OpstellingFormat
  OpstellingOpFormat
  ProgrammaKomendUur
  ProgrammaKomendeUur
  ProgrammaVandaag
  ProgrammaDagenVooruit
  MeerOverPersoon
  PupilVanDeWeek
  Goals
  Wedstrijden
  Assists
  DoelpuntenVoor
  DoelpuntenTegen
  DezeWeekGeenPupil
  Headlines
  TrainingenVandaag
  GeenTrainingen
  GeenTweetsGevonden
  TweetsMetZoekopdracht
  UitslagenVandaag
  UitslagenVandaagEnAfgelopenWeek
  UitslagenVandaagEnTweeWeek
  MeerInfo
  Vacatures
  GeenVacaturesGevonden
  Naam
  DezeWeekIsNiemandJarig
  JarigKomendeWeek
  WedstrijdenVandaag
  Thuis
  Uit
  Eigen
  VandaagGespeeld
  WordtNuGespeeld
  Tijd
  Trainers
  Opmerkingen
  GeenWedstrijden
  Scheidsrechter
  Afbeeldingen
  MeerLezen
  Herk
  Afg
  Vanaf
  Datum
  Tot
  Titel
End Enum

''' <summary>
''' Blank lines inside the enum do not affect numbering: Uitsl, Stand and Prgrm are 0 to 2,
''' IndienLeegCompetitienaam continues at 3, and Competitie ends at 18.
''' </summary>
Public Enum ClubTvCompetitieStand

    Uitsl
    Stand
    Prgrm

    IndienLeegCompetitienaam
    SelecteerCompetitieType
    NieuwsteReguliere
    NieuwsteBekerronde
    SelecteerEenCompetitie
    KiesEenCompetitie
    SelecteerTeam
    UitslagenAfgelopenWeek

    ProgrammaKomendeWeek
    ScheidsrechterKolom
    VeldKolom
    KleedkamerKolommen
    TeamsCompact
    MetDezeOptieTeams
    ToonHetVolgende

    Competitie

End Enum

Public Enum ClubTvControls
  Gespeeld
  Winst
  Verlies
  Gelijk
  Punten
  Voor
  Tegen
  Even
  Oneven
  Eigen
  Reserven
  Res
  GeenCompetitieGekozen
  GeenStandenWeerTeGeven
  LiveStand
  ScanMetJaltavikApp
  Scheidsrechter
  GeenWedstrijdenGevonden
  Tijd
  Thuis
  Uit
  PuntenMindering
  Sponsors
End Enum

''' <summary>
''' The single member HdNieuws has value 0, the same as a ClubTvHdNieuws variable that was never
''' assigned, so an unset variable cannot be told apart from an explicit HdNieuws.
''' </summary>
Public Enum ClubTvHdNieuws
  HdNieuws
End Enum

Public Enum ClubTvMediaGallery
  KiesMediagalleryCategorie
  AantalMediagalleryItems
  NieuwsteEerst
  Nieuwste
  OudsteEerst
  Oudste
  ''' <summary>
  ''' Willekeurig and Random are separate members with values 6 and 7, and they do not compare
  ''' equal.
  ''' </summary>
  Willekeurig
  Random
  VanafWelkeMediagallery
  SelecteerEenSortering
  MediaGallery
End Enum

Public Enum ClubTvNieuws
  KiesNieuwspagina
  AantalNieuwsitemsTonen
  InleidingEnFoto
  SelecteerEenNieuwsWeergave
  ToonDatumEnTijd
  Nieuwsitems
End Enum

Public Enum ClubTvOnderdelen
  TitelVanSlide
  MetOptieTeamsBijElkaar
  VeldEnZaal
  Veld
  Zaal
  VeldEnOfZaal
  UitEnThuis
  Uit
  Thuis
  UitEnOfThuis
End Enum

Public Enum ClubTvOnzeClubWinkel
  OnzeClubWinkel
  TypeSlide
End Enum

Public Enum ClubTvOpstelling
  Opstelling
  KiesTeam
End Enum

Public Enum ClubTvProgramma
  KiesProgrammaPeriode
  Kolommen
  MetDezeOptie
  ToonScheidsrechters
  ToonVeldindeling
  ToonKleedkamerindeling
  ToonSponsors
  TeamCompactTonen
  BegeleidendeTekst
  ToonEenRegelTekst
  ProgrammaKomendUur
  ProgrammaKomendeUur
  ProgrammaVandaag
  ProgrammaKomendeWeek
  ProgrammaKomendeTweeWeken
  Programma
End Enum

Public Enum ClubTvPupilVanDeWeek
  PupilVanDeWeek
End Enum

Public Enum ClubTvRssHeadlines
  AantalHeadlinesTonen
  OpgegevenRssUrl
  RssHeadlines
  Headlines
End Enum

Public Enum ClubTvRssNieuws
  AantalNieuwsitemsTonen
  OpgegevenRssUrl
  RssNieuwsEenPerPagina
  Nieuws
End Enum

Public Enum ClubTvSchermInstellen
  Apparaat
  NieuwSchermNaam
  GeefSchermCodeOp
  OngeldigeCodeOpgegeven
  SelecteerEenSlideshow
  Schermnaam
  KiesSlideshow
  VerwijderScherm
  ZekerSchermVerwijderen
  ''' <summary>
  ''' NieuwSchermStap1 through NieuwSchermStap5 take the consecutive values 9 to 13, so step n
  ''' equals 8 + n as long as nothing is inserted above them.
  ''' </summary>
  NieuwSchermStap1
  NieuwSchermStap2
  NieuwSchermStap3
  NieuwSchermStap4
  NieuwSchermStap5
  SoortApparaat
  GekoppeldeSlideshow
  LaatstActiefOp
End Enum

Public Enum ClubTvSlideShowInstellen
  ''' <summary>
  ''' Altijd is 0, so a ClubTvSlideShowInstellen variable that is never assigned reads as Altijd.
  ''' </summary>
  Altijd
  ZekerSlideshowVerwijderen
  NaamNieuweSlideshow
  OpgegevenRssFeedNietCorrect
  WijzigingenOpslaan
  DezeTijdKiezen
  AantalSecondenPerSlide
  Aangepast
  NieuweSlideshow
  Test
  Kies
  Tijden
  ActiefTijden
  Dag
  Van
  Tot
  Actief
  Inactief
End Enum

Public Enum ClubTvTekstpagina
  ToonHeader
  BehoudMarges
  ContentBekijkenWijzigen
  EigenContent
End Enum

Public Enum ClubTvTrainingenVandaag
  ToonVeldindeling
  ToonKleedkamerIndeling
  ToonTrainers
  ToonOpmerkingen
  TrainingenVandaag
  Kolommen
End Enum

Public Enum ClubTvTwitter
  BijvOf
  ToonEenTweetPerSlide
End Enum

Public Enum ClubTvUitslagen
  UitslagenVandaag
  AfgelopenWeek
  AfgelopenTweeWeken
  KiesUitslagPeriode
  TeamsCompactTonen
  LaatsteUitslagen
End Enum

Public Enum ClubTvVacature
    AantalSlides
    VacaturesPerSlide
    Vacatures
    EenVacature
    VierVacatures
End Enum

Public Enum ClubTvVerjaardagen
  Verjaardagen
End Enum

Public Enum ClubTvWedstrijdenVandaag
  VerbergScheidsrechter
  TeamCompactTonen
  WedstrijdenVandaag
End Enum

Public Enum ClubTvYoutube
  BijvoorbeeldAfkorting
  VideoStartenOp
  VideoStoppenOp
  VideoId
End Enum
