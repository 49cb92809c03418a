''' <summary>
''' Declares a set of public enumerations, each a flat list of named members with no explicit
''' values, so Visual Basic gives every member an Integer value counted from zero in declaration
''' order. There are no methods and no shared state; each enum is its own type. Members with the
''' same name in different enums, such as Competitie or Kleedkamer, are therefore distinct values
''' with unrelated numbers. Code that names a member directly depends only on the name, but any code
''' that stores, sends or compares the underlying number depends on the exact position of every
''' member before it.
''' </summary>
Public Enum UitslagenEnStanden
    ''' <summary>
    ''' First member, so its value is 0; a variable of this enum type that was never assigned also
    ''' reads as AlleUitslagen, because the default of an enum is 0.
    ''' </summary>
    AlleUitslagen
    AlleenCompetitiePoule
    AlleenCompetitieSchema
    AlleenOfficiëleWedstrijden
    ''' <summary>
    ''' Value 4, since four members precede it; inserting a member above this line would make it 5
    ''' and shift every later value by one.
    ''' </summary>
    Alles
    BalansThuis
    BalansUit
    BekijkVerjaardagen
    Beker
    Clublid
    Competitie
    CompetitieIndeling
    CompetitieKanNietWordenGevonden
    CompetitieStand
    Cursief
    ''' <summary>
    ''' Sits between Cursief and DatumAflopend, outside the alphabetical run, and takes value 15
    ''' from its position, pushing DatumAflopend to 16; sorting the list alphabetically would
    ''' renumber both and everything after them.
    ''' </summary>
    KiesRonde
    DatumAflopend
    DatumOplopend
    DoelpuntTypeAchterStandbeenFriendlyname
    DoelpuntTypeAfstandschotFriendlyname
    DoelpuntTypeCornerFriendlyname
    DoelpuntTypeEigenDoelpuntAfkorting
    DoelpuntTypeEigenDoelpuntFriendlyname
    DoelpuntTypeHakjeFriendlyname
    DoelpuntTypeIntikkerFriendlyname
    DoelpuntTypeKopbalFriendlyname
    DoelpuntTypeLobFriendlyname
    DoelpuntTypeOmhaalFriendlyname
    DoelpuntTypeOnbekendFriendlyname
    DoelpuntTypeSchotFriendlyname
    DoelpuntTypeScrimmageFriendlyname
    DoelpuntTypeSoloFriendlyname
    DoelpuntTypeStiftFriendlyname
    DoelpuntTypeStrafschopAfkorting
    DoelpuntTypeStrafschopFriendlyname
    DoelpuntTypeVolleyFriendlyname
    DoelpuntTypeVrijeTrapFriendlyname
    EigenProgramma
    FilterOp
    Functie
    GeenBekerCompetitie
    GeenCompetitieGevonden
    GeenGespeeldOfGeenUitslag
    GeenJarigInGekozenMaand
    GeenJarigKomendeMaand
    GeenReguliereCompetitie
    GeenThuiswedstrijdKomende
    GeenThuiswedstrijdOverEen
    GeenTopscorersBekend
    GeenTrainingInformatie
    GeenVriendschapelijkeOpProgramma
    GeenWedstrijdAfgelopenWeek
    GeenWedstrijdGespeeld
    GeenWedstrijdOpPlanning
    GeenWedstrijdOpProgramma
    GeenWedstrijdVolgendeWeek
    GeenWedstrijdenOverWeek
    ''' <summary>
    ''' Holds value 57. It and GeenWedstrijdAfgelopenWeek (value 51) are separate members with
    ''' separate numbers, so the spelling chosen at a use site decides which value is meant.
    ''' </summary>
    GeenWestrijdAfgelopenWeek
    GeenTeams
    InVerliespunten
    Info
    ''' <summary>
    ''' Value 61, while UitslagenEnStandenProgramma.Jeugd is 2; converting the number between the
    ''' two enums would not land on the member with the same name.
    ''' </summary>
    Jeugd
    JeugdEnSenioren
    KanGeenWedstrijdgegevensLadenDataserviceNietGeactiveerdMelding
    KomendeWeek
    Kleedkamer
    KlikDetails
    LinkGekopieërdNaarKlembord
    PerMaand
    Programma
    Scheidsrechter
    Senioren
    SorteerOp
    TeamNietgevonden
    Teamsponsors
    ThuisUitBalans
    Thuis
    Thuisclub
    Tijd
    Trainers
    Training
    Type
    Tegen
    Uit
    Uitclub
    UitEnThuis
    Uitslag
    Uitslagen
    UitslagenAfgelopenWeek
    Veld
    VeldEnZaal
    VolgordeDatums
    VolgordeTeams
    VolledigeProgramma
    Voor
    VoorKomendeMaand
    Vriendschappelijk
    WedstrijdenAfgelopenWeek
    WedstrijdenKomendeWeek
    WedstrijdenOverEenWeek
    WedstrijdenWeekGeleden
    WedstrijdenZonderScheids
    Wedstrijdprogramma
    WedstrijdprogrammaVan
    WeergevenUitslag
    WintNaStrafschoppen
    WintNaVerlenging
    WestrijdenWeekGeleden
    ZoekInVerslagen
    Zoeken
    Zaal
    Zaterdag
    ZaterdagEnZondag
    Zondag
    ''' <summary>
    ''' Members from here on follow Zondag (value 113) instead of the alphabetical order above.
    ''' Keeping additions at the end leaves every earlier value unchanged; BekijkMeer is 114.
    ''' </summary>
    BekijkMeer
    ProgrammaKleedkamer
    ProgrammaScheidsrechter
    ProgrammaWedstrijdnummer
    ProgrammaFilterenOp
    ProgrammaOpmerkingen
    ProgrammaVeld
    ProgrammaFilter
    ProgrammaThuis
    ProgrammaUit
    ProgrammaZaal
    ProgrammaSwitchAan
    ProgrammaSwitchUit
    ProgrammaCompetitie
    ProgrammaBeker
    ProgrammaVriendschappelijk
    ProgrammaMetScheidsrechter
    ProgrammaZonderScheidsrechter
    ProgrammaSorterenOp
    ProgrammaOpAflopend
    ProgrammaDatum
    ProgrammaTeam
    ProgrammaOplopend
    ProgrammaAflopend
    ProgrammaSenioren
    ProgrammaJunioren
    ProgrammaPupillen
    ProgrammaOverige
    WedstrijdAfgelast
    WedstrijdHerkeuren
    CompetitieAfkorting
    BekerAfkorting
    VriendschappelijkAfkorting
    ProgrammaEnUitslagenGeenWedstrijdenGevonden
    GegevensWordenOpgehaald
    ToonMeer
    ZevenDagen
    VeertienDagen
    ThuisUit
    ThuisOfUit
    IsScheidsrechterBekend
    ''' <summary>
    ''' Ja is 155 and Nee is 156; neither maps to Boolean, so they must be converted by name, not by
    ''' casting to True or False.
    ''' </summary>
    Ja
    Nee
    VeldOfZaal
    Categorie
    TypeWedstrijd
    HoeveelDagenBekijken
    CategorieSenioren
    CategorieJunioren
    CategoriePupillen
    CategorieOverige
    ''' <summary>
    ''' Last member, value 165, giving 166 members in all; a number above 165 cast to this type is
    ''' still allowed by the language but matches no named member.
    ''' </summary>
    CategorieAlles
End Enum
''' <summary>
''' Single member, so ToernooiNaam is 0 and equals the default value of any unassigned variable of
''' this type.
''' </summary>
Public Enum UitslagenEnStandenAlgemeen
    ToernooiNaam
End Enum
''' <summary>
''' Competitie here is 11, while UitslagenEnStanden.Competitie is 10, so the two cannot be exchanged
''' through their numbers.
''' </summary>
Public Enum UitslagenEnStandenCompetitie
    ConfirmWedstrijdVerwijderen
    GeldigeDatumXWedstrijdXRonde
    GeldigeScoreXWedstrijdXRonde
    HashtagLiveblog
    KiesEenToernooiType
    KiesEenTeam
    GeefNaamAanTeMakenToernooi
    GeefSeizoenOp
    ToernooiCompetitieAanmaken
    KiesTeam
    KiesToernooiType
    Competitie
    PouleSysteem
    PouleA
    TwitterMetAt
    ThuisTeamXWedstrijdXRonde
    KiesTeamDD
    KnockOutSysteem
    GeenSeizoenGevonden
    GeenCompGevondenWijzigen
    OfficieleCompetities
    NietOfficieleCompetities
    Speeldatum
    UitTeamXWedstrijdXRonde
    VerwijderCompetitie
    ZekerCompetitieVerwijderen
    ToernooiSuccesVerwijderd
    KiesCompetitie
    XRonde
    Nr
End Enum
Public Enum UitslagenEnStandenDataservice
    DashboardAlert
End Enum
Public Enum UitslagenEnStandenLiveblog
    BeheerderLiveblogGesloten
    GeenLiveblogBeschikbaar
End Enum
''' <summary>
''' Alles 0, Senioren 1, Jeugd 2, Junioren 3, Pupillen 4, Overige 5; the category members come first
''' and in this order, so inserting one ahead of them would shift GeenInformatie (6) and everything
''' after it.
''' </summary>
Public Enum UitslagenEnStandenProgramma
    Alles
    Senioren
    Jeugd
    Junioren
    Pupillen
    Overige
    GeenInformatie
    Wedstrijdnummer
    Scheidsrechter
    Kleedkamer
    GespeeldOp
    Aanwezig
    VertrektOm
End Enum
''' <summary>
''' Twenty-two members valued 0 through 21, from SpelerlijstOpgeslagen to
''' NogGeenTeamsGekozenSeizoen.
''' </summary>
Public Enum UitslagenEnStandenSeizoen
    SpelerlijstOpgeslagen
    LijstLedenIngelezen
    Persoon
    PositieFunctie
    KiesFunctie
    SpelerLijstOpslaan
    KiesTeamActiefZetten
    KiesTeamInactiefZetten
    PersonenGekoppeldAanTeam
    TeamNietInactiefGezet
    NietInGebruik
    WelInGebruik
    KiesClub
    TeamfunctieVanuitKnvb
    KiesSpeler
    SelecteerEenTeam
    GeenSeizoenenGevondenMelding
    IedereRegelPersoonBevat
    IedereCombinatieEenmaalVoorkomt
    MaakTeamInactief
    MaakTeamActief
    NogGeenTeamsGekozenSeizoen
End Enum
''' <summary>
''' Niemand 0, GebruikersIngelogdGekoppeld 1, GebruikersIngelogd 2, IedereGebruiker 3; any stored
''' number for one of these four depends on this exact order.
''' </summary>
Public Enum UitslagenEnStandenSettings
    Niemand
    GebruikersIngelogdGekoppeld
    GebruikersIngelogd
    IedereGebruiker
    UitslagenEnStanden
    Sortering
    MagWordenGereageerd
    WedstrijdLiveblog
    LiveblogGebruiken
    MagGestartWordenDoor
    MagInputGegevenDoor
    AanvangsdatumTraining
End Enum
''' <summary>
''' Eleven members, 0 through 10; GeenStatistieken is 10.
''' </summary>
Public Enum UitslagenEnStandenStatistieken
    StandVerloop
    PuntenVerloop
    DoelpuntenGemiddelde
    CompetitieGeenTeams
    TeWeinigWedstrijden
    Week
    Punten
    Positie
    GemiddeldMee
    GemiddeldTegen
    GeenStatistieken
End Enum
Public Enum UitslagenEnStandenTopscorers
    Naam
    Team
    AantalAssists
End Enum
''' <summary>
''' Veld is 1 and Kleedkamer is 3 here, unrelated to the members with the same names in
''' UitslagenEnStanden (89 and 65).
''' </summary>
Public Enum UitslagenEnStandenTraining
    RedenAfgelasting
    Veld
    Opmerkingen
    Kleedkamer
    EersteTraining
End Enum
Public Enum UitslagenEnStandenVerslagen
    GeenVerslagen
    OpgeleverdeResultaten
    LeesMeer
    BekijkVerslag
End Enum
''' <summary>
''' Thirty-eight members, 0 through 37, ending with FormatUur at 37.
''' </summary>
Public Enum UitslagenEnStandenVoorbeschouwing
    AfgelastReden
    HerkeuringReden
    Aanwezig
    Vertrekken
    LeesMeer
    Kleedkamer
    GespeeldOpVeld
    Toernooi
    Competitie
    WedstrijdNummer
    Scheidsrechter
    Accomodatie
    VulAdresIn
    VulWoonplaatsIn
    RouteBeschrijving
    UwAdres
    UwWoonplaats
    StandVerloop
    LaatsteWedstrijdenThuis
    LaatsteWedstrijdenUit
    TeamGeenWedstrijden
    ''' <summary>
    ''' The four abbreviation members VriendschappelijkAfkorting through CompetitieAfkorting hold 21
    ''' to 24, while the members with the same names in UitslagenEnStanden hold 146, 145 and 144.
    ''' </summary>
    VriendschappelijkAfkorting
    HerkeuringAfkorting
    BekerAfkorting
    CompetitieAfkorting
    ToernooiAfkorting
    OverTegenstander
    VoorbeschouwingTitel
    TelefoonAfkoring
    Fax
    OpgerichtIn
    OpstellingSelectie
    Wissels
    Opstelling
    Basisopstelling
    Toon
    Tweeten
    FormatUur
End Enum
''' <summary>
''' Forty members, 0 through 39; Scheidsrechter is 13 here, 70 in UitslagenEnStanden and 2 in
''' UitslagenInvullen.
''' </summary>
Public Enum UitslagenEnStandenWedstrijd
    AfgelopenMaand
    BijHetAanmaken
    DatumEnTijd
    DatumOnbekend
    GeenAccommodatie
    ThuisTeam
    UitTeam
    Accommodatie
    Uitslag
    WedstrijdVerwijderd
    Competitie
    GeenCompetitieGevonden
    Datum
    Scheidsrechter
    Opstelling
    Voorbeschouwing
    Liveblog
    WedstrijdDetails
    AlleTeams
    GeefDatumWedstrijd
    GeefGeldigeDatumWedstrijd
    GekozenDatumValtBuiten
    GeefDpThuisteam
    GeefGeldigDpThuisteam
    GeefDpUitteam
    GeefGeldigDpUitteam
    OpgegevenTeamsZelfdeZijn
    KiesThuisteam
    Kies
    KiesUitteam
    PlaatsOnbekend
    RecenteWedstrijdverslagen
    ClubTeamAanmaken
    GeenSeizoenenGevonden
    WedstrijdAanmaken
    KiesMinimaalEenTeam
    SuccesvolToegevoegd
    ZekerWedstrijdVerwijderen
    WedstrijdVerwijderen
    IsBekend
End Enum
''' <summary>
''' Seventeen members, 0 through 16; the three WedstrijdType members are 12, 13 and 14 in the order
''' Vriendschappelijk, Beker, Competitie.
''' </summary>
Public Enum UitslagenInvullen
    Tijd
    TussenOfEinduitslag
    Scheidsrechter
    WedstNr
    Type
    UitslagenOpgeslagen
    Uur
    Eindstand
    Tussenuitslag
    SnelNaarDoelpuntenKaarten
    SnelNaarWedstrijdverslag
    UitslagenOpslaanKnop
    WedstrijdTypeVriendschappelijk
    WedstrijdTypeBeker
    WedstrijdTypeCompetitie
    Rust
    WedstrijdErrorMessage
End Enum
''' <summary>
''' Eight members, 0 through 7; Wijzig is 0 and therefore also the default value.
''' </summary>
Public Enum UploadImage
    Wijzig
    Verwijder
    Uploaden
    KiesBestand
    AfbeeldingVerwijderen
    AfmetingBestandTeGroot
    ToegestaneExtensies
    MaxBestandGrootteMbs
End Enum
Public Enum Vacature
    Interesse
    VacatureNietMeerBeschikbaar
    ''' <summary>
    ''' A member may share its enum's name, so this one is written Vacature.Vacature and has value
    ''' 2.
    ''' </summary>
    Vacature
    Titel
    GeenOpenstaandeVacatures
End Enum
Public Enum VacatureWidget
    MeerInfo
    GeenVacaturesBeschikbaar
    AlleVacatures
End Enum
''' <summary>
''' Twenty-eight members, 0 through 27, from ToonWedstrijden to WijzigingKonNietVerwerkt.
''' </summary>
Public Enum VeldIndelingen
    ToonWedstrijden
    ToonTrainingen
    OverigeWedstrijden
    Kies
    VeldDubbelBezetOverlap
    VeldAfgelast
    ExtraTijdVoorNaWedstrijd
    DitVeldAfgelast
    IngesteldeVeld
    Tijd
    TrainingLengte
    LetOp
    WijzigingInvloedKleedkamerIndeling
    Bewerken
    Min
    VeldVoorafBezet
    VeldAchterafBezet
    Annuleren
    Wijzigen
    WedstrijdInstellingen
    WijzigingWedstrijdInvloedKleedkamer
    CompetitieInstellingenInvloedWedstrijd
    CompetitieInstellingen
    HelftLengte
    RustLengte
    VeldDeel
    WijzigingDoorvoerenOverigeWedstrijden
    WijzigingKonNietVerwerkt
End Enum
Public Enum VerjaardagenWidget
    VandaagGeenJarig
    AlleVerjaardagen
End Enum
Public Enum VertrekEnAanwezigheidsTijden
    SuggestiesOpBasis
    Aanvang
    AanwezigVertrekken
    Competitie
    VertrekAanwezigheidOpgeslagen
    VertrekAanwezigheidOpslaan
    VriendschappelijkeWedstrijd
    ''' <summary>
    ''' MinutenVoorAanvang 7, UurVoorAanvang 8, UurEnMinutenVoorAanvang 9, the last three of this
    ''' enum.
    ''' </summary>
    MinutenVoorAanvang
    UurVoorAanvang
    UurEnMinutenVoorAanvang
End Enum
''' <summary>
''' Five members, 0 through 4.
''' </summary>
Public Enum VierNulVier
    GekoppeldAspirantLid
    LidClubGeenRechten
    PaginaNietGevonden
    VrijwilligerAanmeldingGoedgekeurd
    GeenMenuitemVanTypeGeactiveerd
End Enum
''' <summary>
''' Four members, 0 through 3.
''' </summary>
Public Enum JaltavikAppWidget
    MogelijkGemaaktDoor
    DownloadVoor
    Android
    AppleIos
End Enum
Public Enum VolgendeWedstrijdWidget
    Eigen
    Tegenstander
    Tegen
    ''' <summary>
    ''' Dag 3, Uur 4, Min 5, Sec 6, in descending unit size.
    ''' </summary>
    Dag
    Uur
    Min
    Sec
    GeenWedstrijd
    ProgrammaKomendeWeek
End Enum
Public Enum VraagEnAanbod
    Aanbod
    Adverteerder
    AdvertentiesCategorie
    Afbeelding
    AlleenAfbeeldingen
    AlleCategorieenDDLStandaard
    GeenAfbeelding
    KiesAfbeelding
    LaatstToegevoegd
    Omschrijving
    Oof
    PlaatsAdvertentie
    Prijs
    ReactieOp
    Verwijder
    Vraag
    ''' <summary>
    ''' Like Vacature.Vacature, this member repeats its enum's name and is written
    ''' VraagEnAanbod.VraagEnAanbod, value 16.
    ''' </summary>
    VraagEnAanbod
    Wijzig
    Zoeken
    Woonplaats
    Zoekterm
    ZoektermPlaceholder
    Titel
    Datum
    Locatie
    Gevraagd
    Aangeboden
    GeenAdvertentiesMelding
    Contactgegevens
    VulAdvertentieTitel
    VulAdvertentieOmschrijving
    VulAdverteerderNaam
    VulAdverteerderEmail
    VulAdverteerderWoonplaats
    VulAdverteerderTel
    VulAdverteerderGeldigEmail
    VulAdvertentiePrijs
    ''' <summary>
    ''' PrijsStatusNOTK through PrijsStatusGratis hold 37 to 41. Their Verkort counterparts further
    ''' down hold 44 to 48 in the same order, so each short member sits seven places after its long
    ''' one; for example, NOTK 37 pairs with NOTKVerkort 44.
    ''' </summary>
    PrijsStatusNOTK
    PrijsStatusNVT
    PrijsStatusTEAB
    PrijsStatusRuilen
    PrijsStatusGratis
    KiesType
    GegevensVanProduct
    PrijsStatusNOTKVerkort
    PrijsStatusNVTVerkort
    PrijsStatusTEABVerkort
    PrijsStatusRuilenVerkort
    PrijsStatusGratisVerkort
    Terug
    Toegevoegd
    AantalKeerBekeken
    ZekerAdvertentieVerwijderen
    SuccesvolVerwijderdAdvertentie
    AdvertentiesBeherenMelding
    MenuInTaal
    ''' <summary>
    ''' Value 56, distinct from the VraagEnAanbod member at 16 despite the similar name.
    ''' </summary>
    VraagAanbod
    Aangemaakt
    AdvertentieVerwijderenTitel
    GeenAdvertentiesMeldingInCat
    VulEmailIn
    VulReactieIn
    VulGeldigEmailadres
    Verstuur
    SuccesvolVerstuurd
    AdvertentieGeplaatst
    VulZoekterm
    Beide
    VerwijderAdvertentie
    Reageer
    ResultaatEnkelvoud
    ResultaatMeervoud
    ''' <summary>
    ''' Last member, value 72, giving 73 members.
    ''' </summary>
    ZoekResultatenMeldingFormat
End Enum
''' <summary>
''' Five members, 0 through 4; Gevraagd 1 and Aangeboden 2 differ from the same names in
''' VraagEnAanbod (47 and 48).
''' </summary>
Public Enum VraagEnAanbodWidget
    GeenAdvertenties
    Gevraagd
    Aangeboden
    AangebodenAfkorting
    GevraagdAfkorting
End Enum
''' <summary>
''' Three members, 0 through 2.
''' </summary>
Public Enum VrijwilligerTakenGevuldWidget
    VrijwilligerWorden
    DienstenDezeWeek
    MeldJeAan
End Enum

''' <summary>
''' The largest enum here, with 258 members valued 0 through 257.
''' </summary>
Public Enum VrijwilligersPlanning
    LinkGeopieerdKlembord
    KopieerICalKlembord
    VerkrijgPlanningICal
    TaakGeenAanmeldingNodig
    Legenda
    AanmeldingGewenst
    PlanningFormatVolledigScherm
    BekijkPlanningVolledigScherm
    PlanningOverzicht
    ZekerVoorTaakAanmelden
    ZekerVoorTaakInplannen
    FoutHerlaadPagina
    ZekerAanmeldingAnnuleren
    VerzoekTotVervangen
    VerzoekTotVervangenIntrekken
    Wanneer
    En
    InDeMaand
    Van
    TotEnMet
    Tot
    Dag
    Tijd
    DagLabel
    WeekLabel
    MaandLabel
    AlleWedstrijdenUitgefilterd
    NietIngelogd
    AanmeldenVrijwilligertakenAlleenGeregistreerdeGebruikers
    Hier
    InloggenOfRegistrerenVrijwilliger
    AanvraagInBehandeling
    AanmeldenPasMogelijkWanneerGoedgekeurd
    NietAangemeldVrijwilliger
    GeregisteerdGeenAanvraagVrijwilliger
    AanTeMeldenAlsVrijwilliger
    AangemeldVoorTaak
    WachtKeuringBeheerder
    LetOpIngeroosterd
    VervaningBeheerOpDeHoogte
    NietAanwezigTijdensTaak
    NietMogelijkAanmeldenTaak
    Taak
    Beschrijving
    Label
    Team
    TeVerdienen
    IngeplandeVrijwilligers
    Aanmeldingen
    Punten
    InvullingStatus
    BenodigdVoorTaak
    Ingepland
    AanmeldingAnnuleren
    PlanJezelfIn
    Aanmelden
    VerzoekBeheerderVervanging
    AnnuleerVerzoekVervanging
    VensterSluiten
    TaakDetails
    LetOp
    VrijwilligersplannerBy
    Vrijwilligerstekort
    AlleTaken
    GoedgekeurdeTaken
    GoedTeKeurenTaken
    OpenstaandeTaken
    ICalPlanningItem
    ICalPlanningItemPersoonlijk
    ICalPlanningItemTaak
    ICalVrijwilligerPlanningItemsPersoonlijk
    PersoonZoektVervanging
    PersoonTochBeschikbaar
    AanmeldingGedaanEnGoedgekeurd
    AanmeldingGedaan
    Ruilverzoek
    BeschikbarePlaats
    GeenAanmeldingenBekend
    VrijwilligerZoeken
    Inzetten
    Afwijzen
    GeenTakenInGeselecteerdePeriode
    PersoonVanTaakHalen
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so these lowercase members cannot coexist
    ''' with members named Zo, Ma and so on. ToString still returns the spelling as written. zo is
    ''' 83 and za is 89.
    ''' </summary>
    zo
    ma
    di
    wo
    ''' <summary>
    ''' Do is a reserved Visual Basic keyword, and identifiers ignore case, so a member named do
    ''' would need brackets. The trailing underscore makes it a plain identifier, and ToString
    ''' returns "do_", not "do". Value 87.
    ''' </summary>
    do_
    vr
    za
    Wekelijks
    Maandelijks
    EersteWerkdagVdMaand
    EersteDagVdMaand
    LaatsteWerkdagVdMaand
    LaatsteDagVdMaand
    AndersNamelijk
    TaakUitPlanningVerwijderen
    TaakVerwijderen
    TaakKonNietWordenVerwijderd
    TaakMetOpvolgendeItemsUitPlanningVerwijderen
    TakenVerwijderen
    TakenKondenNietWordenVerwijderd
    SessieVerlopen
    WijzigingenOpslaan
    WijzigingNietVerwerkt
    Teamtaken
    NormaleTaken
    TaakLosmakenUitReeks
    FormatMinuten
    FormatUren
    FormatUrenEnMinuten
    ''' <summary>
    ''' The Log members run from 112 here to 129 at LogNietKomenOpdagenVerwijderd, in one contiguous
    ''' block.
    ''' </summary>
    LogTaakToegevoegd
    LogTaakBinnenReeksToegevoegd
    LogTaakBinneReeksLosgekoppeld
    LogTaaktypeGewijzigd
    LogTeamGewijzigd
    LogDatumTijdGewijzigd
    LogZichzelfAangemeld
    LogAlsAanmeldingGemarkeerd
    LogHeeftAanmeldingZelfVerwijderd
    LogAanmeldingVerwijderd
    LogHeeftZelfIngepland
    LogWerdIngepland
    LogVerwijderdUitTaak
    LogVerzoekOmVervanging
    LogVraagOmVervanging
    LogVraagOmVervangingVerwijderd
    LogNietKomenOpdagen
    LogNietKomenOpdagenVerwijderd
    OpzoekNaarVervanging
    ErZijnAanmeldingenVoorDeTaak
    WelkTeamDeTaak
    OpgegevenPeriodeOngeldig
    LabelOptioneel
    KiesBestaandOfNieuwLabel
    KiesTeam
    DatumVan
    DatumTot
    WordTerugkerendeTaak
    Herhaal
    HerhaalIedere
    HerhalenOp
    Weken
    Maanden
    EVanDeMaand
    EindigdNa
    Herhalingen
    HerhaaldOpDeVolgendeMomenten
    HerhalingenGegenereerdMet
    TotaalAantalPlaatsen
    BeschikbarePlaatsToevoegen
    ZoektVervanging
    WasErNiet
    TaakIsDeelVanTaakreeks
    BekijkLopendeReeks
    ReeksIsBeeindigd
    LopendeReeks
    ''' <summary>
    ''' ToonMeer is 158 here and 149 in UitslagenEnStanden; the two cannot be interchanged
    ''' numerically.
    ''' </summary>
    ToonMeer
    BekijkHistorie
    Actie
    Datum
    Gebruiker
    Verwijderen
    AlleenDezeTaak
    DezeEnVolgendeTaken
    Annuleren
    Aanmaken
    Wijzigen
    TaakWijzigen
    TaakIsOnderdeelVanRepeterendeTaken
    DoorgevoerdVoorAlleTakenUitDeReeks
    DatumWijzigingen
    WijzigingenBetrekkingTotLengteTaak
    WijzigingenInTaakEvtTeam
    WijzigingenBetrekkingTotPlaatsen
    WijzigenEnLosmakenVanReeks
    HeleReeksWijzigen
    SelecteerVrijwilliger
    KiesVrijwilliger
    Volwassene
    Kind
    GeenVrijstelling
    SeizoensVrijstelling
    VolledigeVrijstelling
    ZoekenOpNaam
    ExporteerNaarExcel
    VrijwilligerStatistiekenBestandsnaam
    PuntenNodigDitSeizoen
    PuntenNogTeBehalen
    MinimaalTeBehalenPunten
    VerwachtePercentage
    PlanningPrintOverzicht
    Vrijwilliger
    OpgeslagenMelding
    AutomatischePlanningSuccesvolOpgeslagen
    MisluktMelding
    AutomatischePlanningMislukt
    DoeVoorstelBtn
    VoorstelOpslaanBtn
    DatumVanafErrormelding
    DatumTotErrorMelding
    VolgendeStapBtn
    LeeftijdLabelMetFormat
    DoeNogmaalsVoorstelBtn
    VanafDatumOnjuist
    TotDatumOnjuist
    TotDatumEerderDanVanaf
    ExporteerCustomMelding
    KindToevoegenAanHetSysteem
    PersoonAanmakenAlsVrijwilliger
    BehaaldePuntenTitel
    VerwachtePuntenTitel
    NogTeBehalenTitel
    ZoekenOpNaamVrijwilliger
    ExporteerResultaten
    Sortering
    VrijwilligerOverzichtBestandsnaam
    MaakExportNaam
    MaakExportGeboortedatum
    MaakExportEmail
    MaakExportExpertises
    MaakExportTaken
    MaakExportTeams
    MaakExportIngeplandVoorTaken
    MaakExportGroepPuntenNodigPerSeizoen
    MaakExportGroepPuntenGehaald
    MaakExportGroepPuntenVerwacht
    MaakExportResterendBenodigdePunten
    MaakExportBijhorendeLeden
    ToonPrintweergave
    Afdrukken
    ToonSiteWeergave
    PuntenNogNodigTitel
    PuntenVerwachtTitel
    PuntenTeBehalenTitel
    PuntenPercentageTitel
    ExportAchternaam
    ExportVoornamen
    ExportPuntenTeBehalen
    ExportPuntenNogNodig
    ExportPuntenBehaald
    ExportPuntenVerwacht
    ExportPercentage
    ExportVerwachtPercentage
    FilterOpTaken
    FilterOpTeams
    VrijwilligerAanmeldingStap1Uitleg
    VrijwilligerAanmeldingStap1HeadsUpMeldingDeel1
    VrijwilligerAanmeldingStap1HeadsUpMeldingDeel2
    VrijwilligerAanmeldingStap2Uitleg
    VrijwilligerAanmeldingStap2AangemeldePersonen
    VrijwilligerAanmeldingStap2PersonenInBestaandeGroep
    ''' <summary>
    ''' The four AfgekortStatus members hold 253 to 256, directly followed by Jaar at 257 as the
    ''' final member.
    ''' </summary>
    AfgekortStatusOk
    AfgekortStatusVervanging
    AfgekortStatusWachten
    AfgekortStatusNietKomenOpdagen
    Jaar
End Enum
