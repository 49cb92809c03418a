''' <summary>
''' Declares four enums, each numbered independently from 0 in declaration order with no explicit
''' values. CompetitieControls holds 79 members (0 to 78), CompetitieAanmaken and
''' CompetitieStandWidget hold 2 each, and CompetitieTabblad holds 84 (0 to 83). Names shared
''' between them do not share values. KnockOutSysteem is 77 in CompetitieControls but 2 in
''' CompetitieTabblad, and KiesAndereWedstrijd is 12 in one and 11 in the other.
''' </summary>
Public Enum CompetitieControls
  SnelClubTeamAanmaken
  Zat
  Zon
  Zaal
  OnderdeelGewijzigd
  Toernooinaam
  ToernooiIs
  Actief
  OnvoldoendeRechtenCompetitie
  WedstrijdOpgeslagen
  GeenWedstrijden
  OnvoldoendeRechtenBekijken
  KiesAndereWedstrijd
  Basisgegevens
  DatumWedstrijd
  DatumTijdSynchronisatie
  Accommodatie
  Scheidsrechter
  WedstrijdIsAfgelast
  DoelpuntenKaartenWissels
  WedstrijdLiveblog
  TussenUitslag
  TussenOfEinduitslag
  WedstrijdOpslaan
  Doelpunten
  Min
  SpelerAssistDoor
  ''' <summary>
  ''' Type is a reserved word in Visual Basic, so the brackets are needed to declare it as a member;
  ''' it takes the value 27.
  ''' </summary>
  [Type]
  KiesType
  Kaarten
  Speler
  Wissels
  SpelerUit
  SpelerIn
  SnelSpelerToevoegen
  Tussenv
  SpelerToegevoegd
  NogGeenFotosGeupload
  GeenFotosGeupload
  SelecteerAlle
  TitelVanVerslag
  VulClubnaamIn
  VulTeamnaamIn
  RondeToevoegenVerwijderen
  PouleToevoegenVerwijderen
  TeamsBeherenWedstrijdenToevoegen
  KiesWaarinCompetitie
  GeefCompetitieEenNaam
  Gewijzigd
  LetOpHandmatigAfgelast
  LetOpWedstrijdAfgelast
  MagEnkelGetal
  KiesSpeler
  VulEvtNaamDoelpunt
  KiesAssist
  VulEvtNaamAssist
  VulEvtSpelerKaart
  VulTegenstanderVeldUit
  VulTegenstanderVeldIn
  SpelerToevoegen
  TeamwijzigenGegevensVerlorenConfirm
  BeschrijvingenOpslaan
  BeschrijvingenSuccesOpslaan
  GeselectFotosVerwijderen
  ZekerFotosVerwijderen
  Clubnaam
  Teamnaam
  FotosSuccesvolVerwijderd
  SelecteerAfbeeldingen
  VerplichteVeldenInvoeren
  WasAfgelastMaarGaatTochDoor
  WedstrijdVoorbeschouwingOpgeslagen
  WedstrijdVoorbeschouwingVerwijderd
  WedstrijdVerslagSuccesOpgeslagen
  WedstrijdVerslagVerwijderd
  Opgeslagen
  PlaceHolder
  KnockOutSysteem
  Opmerkingen
End Enum

''' <summary>
''' The two members are ToernooiType = 0, which is also the default of an unset CompetitieAanmaken
''' variable, and CompetitieKunnenWijzigen = 1.
''' </summary>
Public Enum CompetitieAanmaken
    ToernooiType
    CompetitieKunnenWijzigen
End Enum

''' <summary>
''' GekozenTeam is 0 and GeenCompetitieStand is 1, so an unset CompetitieStandWidget variable equals
''' GekozenTeam.
''' </summary>
Public Enum CompetitieStandWidget
  GekozenTeam
  GeenCompetitieStand
End Enum

Public Enum CompetitieTabblad
  KiesTypeCompetitie
  PouleSysteem
  KnockOutSysteem
  PouleNaam
  CompetitieBeheerdDoor
  StandTonenWebsite
  ToernooiIsOfficieel
  BekerCompetitite
  RondeNaam
  WedstrijdenOpDatum
  BezigMetOpslaan
  KiesAndereWedstrijd
  LivebloggenUitgezet
  LivebloggenUitzetten
  LivebloggenNietMogelijk
  LivebloggenNietGepubliceerd
  VerzendBlogEnTweeten
  BeheerderLiveblogGesloten
  BlokkeerAppGebruiker
  Flags
  KiesClubToevoegen
  TeamsVorigeRonde
  TeamKanNietVerwijderd
  NogGeenTeamKnockOut
  VoorbeschouwingTekst
  Verslag
  WedstrijdfotosUploaden
  WedstrijdfotosBeschrijving
  WedstrijdfotosVerwijderen
  RondeAlleenVerwijderd
  GeenRondenInToernooi
  Ronde
  PouleAlleenVerwijderd
  Poule
  WedstrijdTonenWebsite
  WedstrijdOfficieel
  ''' <summary>
  ''' The eight abbreviation members form a consecutive block from GespeeldAfkorting = 36 to
  ''' PuntenMinderingAfkorting = 43, followed by Competitiestand = 44.
  ''' </summary>
  GespeeldAfkorting
  GewonnenAfkorting
  GelijkGespeeldAfkorting
  VerlorenAfkorting
  PuntenAfkorting
  DoelpuntenVoorAfkorting
  DoelpuntenTegenAfkorting
  PuntenMinderingAfkorting
  Competitiestand
  ThuisUitBalans
  InVerliespunten
  VerliesPuntenAfkorting
  Programma
  Uitslagen
  Stand
  Statistieken
  PeriodeStand
  NieuwePouleToevoegen
  PouleSuccesToegevoegd
  VulNaamPoule
  PouleFormat
  GeefNaamPoulOp
  GeefNaamToernooiOp
  MomenteelGeenStanden
  GeefNaamRonde
  GeefThuisTeamFormat
  GeefUitTeamFormat
  GeefUwBerichtOp
  TypeHierUpdate
  VerzendBlog
  KoppelEerstTwitterAccount
  PuntenInMinderingOpslaan
  DoorgekregenIndelingStand
  GeenStandbekend
  DitTeamKanNietWordenVerwijderd
  AanmakenInCompetitiePlaatsen
  NogGeenTeamsWedstrijd
  TeamsVoorWedstrijd
  NogGeenTeamsPoule
  TeamsVoorPoule
  NogGeenTeamsCompetitie
  TeamsVoorCompetitie
  NogGeenTeamsKnockout
  TeamsVoorKnockout
  TeamsInCompetitieBeheerd
  ZekerRondeFormatVerwijderen
  ZekerPouleFormatVerwijderen
  ''' <summary>
  ''' MaakEerstClubMetTeams is the last member, at 83; new members placed after it keep every
  ''' existing CompetitieTabblad value.
  ''' </summary>
  MaakEerstClubMetTeams
End Enum
