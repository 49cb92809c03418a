''' <summary>
''' Declares named Integer constants grouped into separate enums, with no methods, state or call
''' order of their own. No member has an explicit value, so each member takes its zero-based
''' position within its own enum, and comment or blank lines do not count. Because values follow
''' position, inserting, removing or reordering a member renumbers every member after it, while
''' appending at the end keeps existing values. Each enum is its own scope, so names such as
''' Verwijderen, Volgende or Onderwerp recur across enums without clashing and are told apart by the
''' enum type that qualifies them.
''' </summary>
Public Enum LayoutControls
    ''' <summary>
    ''' EmailOngeldig is 0, which is also the value a LayoutControls variable holds before anything
    ''' is assigned to it, so an unset field reads as this member.
    ''' </summary>
    EmailOngeldig
    AlternatieveEmail
    VulNaamEmailTel
    WanneerNaamIngevuld
    WanneerEmailIngevuld
    ZekerAfbeeldingVerwijderen
    Uploaden
    MinimaalPixelsBreedHoog
    MoetAfbeeldingZijn
    VulgeldigGetal
    ''' <summary>
    ''' TekstveldMagNietLeeg is 10, the highest value here; converting an Integer such as 11 to
    ''' LayoutControls is not rejected by the language, so [Enum].IsDefined is needed to tell a
    ''' declared member from an undeclared number.
    ''' </summary>
    TekstveldMagNietLeeg
End Enum
''' <summary>
''' Numbering restarts at zero in every enum, so BinnnenDitOnderdeel and
''' LayoutControls.EmailOngeldig are both 0; comparing members of different enums by their numbers
''' can match unrelated entries.
''' </summary>
Public Enum LayoutExpertInstellingen
    BinnnenDitOnderdeel
    WijzigingenDoorgevoerd
    CssScriptActief
    WijzigingenOpslaan
    JavaScriptActief
End Enum
''' <summary>
''' VerouderdeLayoutVijftien and VerouderdeLayoutAchtien are 2 and 3, taken from their position and
''' not from anything in their names.
''' </summary>
Public Enum LayoutInstellingen
    KleurenEnLogoNietGewijzigd
    WijzigingenSuccesvol
    VerouderdeLayoutVijftien
    VerouderdeLayoutAchtien
    VernieuwdeVersie
    AlleInstellingenOpslaan
End Enum
Public Enum LayoutSkinSnippets
    GeenLosseStukkenTekst
    TekstSuccesvol
End Enum
''' <summary>
''' Seven members numbered 0 to 6, so ZekerLayoutVeranderen is 6 and a new member placed above it
''' pushes it to 7.
''' </summary>
Public Enum LayoutTemplateOmzetten
    HuidigeTemplate
    NieuweTemplate
    AangepasteHomepage
    HuidigeTemplateNietToegevoegd
    TemplateOmgezet
    TemplateWijzigen
    ZekerLayoutVeranderen
End Enum
Public Enum LayoutVerwerkersovereenkomst
    AangemaaktOp
    AkkoordDoor
    AlertTekst
    DigitaalOndertekenen
    LaatstOndertekende
    NieuweVerwerkersovereenkomst
    OndertekendOp
    SuccessvolOndertekend
    Versie
    VerwerkersovereenkomstDownloaden
    ''' <summary>
    ''' Verwerkersovereenkomst is 10 and VerwerkersovereenkomstBestand is 11; sharing a prefix gives
    ''' them no relation in value or behaviour, each is just its own constant.
    ''' </summary>
    Verwerkersovereenkomst
    VerwerkersovereenkomstBestand
    NieuweVerwerkersovereenkomstTitel
End Enum
Public Enum LayoutWidgets
    DezeLayoutGeenWidgets
    KiesLinkerkantWidgets
    Instellingen
End Enum
Public Enum LiveblogWidget
    VolgendeWedstrijd
    Minuut
    VolgCompleteLiveblog
    BekijkVoorbeschouwing
    VolgLiveblog
    Voorbeschouwing
    OpMomentGeenWedstrijd
    LiveWedstrijd
    LoginOpnieuwIn
    ''' <summary>
    ''' Gescoord is 9 and the run through GescoordVolley fills 9 to 24 without gaps; any range test
    ''' over these values depends on the run staying contiguous and in this order.
    ''' </summary>
    Gescoord
    GescoordPenalty
    GescoordKopbal
    GescoordCorner
    GescoordVrijeTrap
    GescoordSchot
    GescoordBinnengetikt
    GescoordSolo
    GescoordScrimmage
    GescoordStift
    GescoordLob
    GescoordOmhaal
    GescoordHakbal
    GescoordAchterStandbeen
    GescoordAfstandschot
    GescoordVolley
    EigenDoelpunt
    Doelpunt
    InMinuut
    Door
    GescoordDoor
    DoelpuntVoor
    AssistDoor
    SpelerVan
    Voor
    GeleKaartInMinuut
    TweedeGeleKaartInMinuut
    RodeKaartInMinuut
    GeleKaartVoor
    TweedeGeleKaartVoor
    RodeKaartVoor
    Wissel
    KomtInMinuut
    InVeldVoor
    KomtInVeldVoor
    ZekerBerichtVerwijderen
    ZekerTussenstandVerwijderen
    BerichtNietVerwijderd
    ViaApp
    ''' <summary>
    ''' Stand is the last member at 48, so appending after it is the only change that leaves the
    ''' other 49 values untouched.
    ''' </summary>
    Stand
End Enum
Public Enum MaakFsOneTimePaymentConfiguratie
    AanTeBiedenBetaalmethodes
    ApiSecretKeyREV
    BuckarooSecretKeyInfoHtml
    BuckarooWebsiteKeyInfoHtml
    ConnectionFailedMessage
    MollieApiKeyInfoHtml
    SelecteerBetaalprovider
    StripeSecretKeyInfoHtml
    ''' <summary>
    ''' NogInTeVullen is 8; the members above it are plain numbers like the rest and hold no
    ''' configuration data themselves.
    ''' </summary>
    NogInTeVullen
End Enum
Public Enum MailDns
    GeenDomeinGevonden
    AlleenVoorExperts
    PaginaDoorvoerenDns
    OkIkBegrijpHet
    'DNS instellingen
    Domein

    DnsNietInBeheer
    DnsBeheerDomeinLigtNietBij
    TechnischeInformatie
    Content
    Ttl
    Subdomein
    Weight
    Port
    Target
    Prioriteit
    Prio
    Volgende
    RecordVerwijderen
    NieuwRecordToevoegen
    TekstIngesloten
    SpfRecordBevatten
End Enum
Public Enum MailDomeinVerhuizing
    'verhuizing
    Domeinnaam
    Verhuistoken
    Bedrijfsnaam
    Initialen
    Geslacht
    VerhuizingGestart
    TeVerhuizenDomein
    Domeineigenaar
    ''' <summary>
    ''' gebruikPostbus is 8; VB names are case-insensitive, so a reference written as GebruikPostbus
    ''' resolves to this member, while ToString still returns the declared spelling.
    ''' </summary>
    gebruikPostbus
    Voornaam
    Tussenvg
    Achternaam
    Toevoeg
    Nederland
    ''' <summary>
    ''' België is 14; a letter with a diaeresis is a valid identifier character, so the member is
    ''' referenced with that exact letter rather than a plain e.
    ''' </summary>
    België
    Abonneenummer
    GebruikAlleenCijfers
    VerhuizingStarten
    DomeinKanNietWordenVerhuisd
    DomeinKanNiet
    VerhuisTokenIncorrect
    DomeinVerhuizingGestart
    NeemContactOp
    DnsKonNietGemaakt

End Enum
Public Enum MailEmail
    MeerDanEenDomeinBeheren
    'emaillist
    Voorstel
    HerhaalWachtwoord
    MomenteelGeforward
    GrootteInMb
    WachtwoordWijzigen
    GeenEmailAdressenGevonden
    VoorstelGenereren
    HerhaalHetWachtwoord
    WachtwoordGewijzigd
    WachtwoordTenminste
    EmailadresBestaan
    MailboxVerwijderen
    GeenEmailboxenGevonden
    EmailboxVerwijderd
    KiesEmailadres
    VulNieuwWachtwoord
    BevestigingOnjuist
    ''' <summary>
    ''' WijzigWachtwoord is 18 and AangemaaktMeldingFormat after the comment continues at 19, so the
    ''' two commented groups form one unbroken sequence ending with WachtwoordRFV at 25.
    ''' </summary>
    WijzigWachtwoord
    'asp 's
    AangemaaktMeldingFormat
    AccountCheckCV
    EmailDDLStandaard
    EmailRFV
    SubmitButton
    WachtwoordCompV
    WachtwoordRFV

End Enum
Public Enum MailForwardings
    'forwardlist
    TeForwardenEmailadres
    ForwardingsEmailadres
    BestaatMailboxEmailadres
    VulEenOfMeerdereEmailadressen
    ''' <summary>
    ''' WijzigingenDoorgevoerd is 4 here but 1 in LayoutExpertInstellingen; a shared name never
    ''' implies a shared value, so code must name the enum it means.
    ''' </summary>
    WijzigingenDoorgevoerd
    Bron
    WordtDoorgestuurdNaar
    EmailDatWilForwarden
    EmailEnkelLetters
    Volgende
    VulMeerdereEmailadressen
    VoorbeeldMail
    EmailadresOngeldig
    EmailKomtEenKeerVoor
    AanmakenDezeForward
    ForwardingVerwijderen
    GeenForwardsIngesteld
    ForwardingVerwijderd
    DomeinBestaatNietMelding
End Enum
''' <summary>
''' Eight members numbered 0 to 7, from BronServer to ScriptKlaarVoorGebruik.
''' </summary>
Public Enum MailMigratie
    'migratie
    BronServer
    BronGebruikersnaam
    BronWachtwoord
    DoelEmailbox
    DoelWachtwoord
    StartMigratie
    StartMigratieBevestigen
    ScriptKlaarVoorGebruik

End Enum
Public Enum MasterTemplate
    'MasterPage.Master
    AkkoordCookies
    BekijkPaginaOpWebsite
    BekijkWebsite
    GeenNotificaties
    GeenRechtenAanJouwAccount
    HoeWerktPagina
    MijnProfiel
    Notificaties
    OnderdeelVerplaatst
    Uitloggen
    Support
    ''' <summary>
    ''' Zoeken is 11, the last of the twelve members counted from AkkoordCookies at 0.
    ''' </summary>
    Zoeken
End Enum
Public Enum MediaGallery
    'Mediagallery
    AantalUploads
    BevestigBeschrijving
    BevestigingOntvangen
    Detailpagina
    EigenFotosUploaden
    ErZijnNieuweBestanden
    GeenItemsAanwezig
    GeluidAan
    GeluidUit
    Herhaal
    HerhalenUit
    ItemVan
    KiesFotosUploaden
    LaatsteUpload
    MaxVolume
    NaGoedkeuring
    NaUploadenKrijgLink
    Pauze
    SelecteerBestanden
    Speel
    Stopzetten
    UploadZelfBestanden
    UploadenIsGelukt
    UwEmailadres
    VolgendeBestandenGeupload
    ZoWerktHet
    Foto
    Volgende
    XBekeken
    'MediagalleryModule.ascx
    MediagalleryModulenaam
    AantalItems
    AantalFotoUploads
    AantalAudioUploads
    AantalVideoUploads
End Enum
Public Enum MediaItems
    'mediafiles
    AlleFotosVerplaatstMelding
    AlleFotosVerwijderdMelding
    AlleItemsVerplaatsenConfirm
    AlleItemsVerwijderenConfirm
    DelBtnConfirm
    DelBtnTekst
    KiesCategorie
    KiesFotoAlbumVerwijderenCV
    Wijzig
    WijzigBeschrijving
    WijzigingenDoorgevoerd
    'manage
    DoelmapError
    GeenNieuweUploads
    GeenNieuweUploadsType
    SelecteerAlleOnderstaand
    GeenBestandenInCategorieMelding
    GeenBestandenMeldingFormat
    GeenOndersteuningAudio
    BeschrijvingenOpgeslagen
    BeschrijvingOpgeslagen
    KiesAlbumBtn
    KiesAlbumLabel
    KiesBronAlbumCV
    KiesDoelAlbumCV
    KiesFotoAlbumCV
    KiesTargetAlbumLabel
    KiesVideoBestand
    MoveBtnFormat
    SelecteerBestand
    WijzigBestand
    VideoGeupload
    'pagina Upload
    Beschrijving
    BewaarBtn
    CancelBtn
    Categorie
    CategorieItemsUploaden
    FotoEnAudio
    Video
    GeenMenuItemTypeMediaGallery
    Verplaatsen
    Mediagallery
    GereageerdMediagallery
    FotosEnVideosGeupload
    Loading
    EenMediaGalleryItem
    AantalMediagalleryItems
    Bevestigen
    SelecteerAllesCB
    SelecteerEnUpload
    ''' <summary>
    ''' BevestigBeschrijvingen is 49 and BevestigBeschrijving below is 52, while
    ''' MediaGallery.BevestigBeschrijving is 1; the near-identical names are three separate
    ''' constants.
    ''' </summary>
    BevestigBeschrijvingen
    KiesGeldigeVideoBestand
    Uploaden
    BevestigBeschrijving
    GekozenCategorie
    Verwijderen
    VerwijderenKeuzeAlles
    VerwijderenKeuzeLabel
    VerwijderenKeuzeSelectie
    WijzigVerplaatsenTabbladConfirm
    WijzigVerwijderenTabbladConfirm
End Enum
Public Enum MeerNieuwsUitgebreidWidget
    KeerGelezen
    NieuwsOverzicht
End Enum
''' <summary>
''' Nieuwsoverzicht here is 3 whereas MeerNieuwsUitgebreidWidget.NieuwsOverzicht is 1; the differing
''' case is irrelevant because the two live in different enums.
''' </summary>
Public Enum MeerNieuwsWidget
    ElfVoetbal
    Clubnieuws
    Algemeennieuws
    Nieuwsoverzicht
End Enum
Public Enum MijnOverzicht
    AccountOpheffenHeader
    JezelfAnonimiserenHeader
    PersoonsgegevensVerwijderenBtnConfirm
    PersoonsgegevensVerwijderenBtnText
    PersoonsgegevensVerwijderenSuccessMelding
    ToggleAnonimiserenBtnTextAan
    ToggleAnonimiserenBtnTextUit
    ToggleAnonimiserenAanSuccessMelding
    ToggleAnonimiserenUitSuccessMelding
    VerwijderAccount
    LetopAccountVerwijderen
    BezoekerAccountVerwijderenConcequenties
    TypVerwijderenAccount
    Verwijderen
    Bevestigingstekst
    VerwijderMijnAccount
    Toonmeer
    Geboortedatum
    ''' <summary>
    ''' EigenschappenTaken is 18; the trailing comment on its line has no effect on the value.
    ''' </summary>
    EigenschappenTaken 'tab in DDL van MijnOverzicht (Ledengegevens)
    VrijwilligerGegevens
    PuntenOverzicht
    GroepSamenstelling
    PuntenBehaald
    PuntenTeBehalen
    AankomendeTaken
    ToonMeerTaken
    ToonMinderTaken
    GeenAankomendeTaken
    AfgerondeTaken
    GeenAfgerondeTaken
    PuntenPerMaandGehaald
    PuntenPerMaandTeHalen
    BehaaldePunten
    BenodigdePunten
    Dag
    OverUur
    WilRuilen
    InAfwachting
    Goedgekeurd
    Afgerond
    NietGeweest
    GebruikerGegevens
    Afwezigheid
    TeamKoppelen
    Gewijzigd
    VrijwilligerAanmeldingInnerTekst
    GewijzigdMeldingInnerTekst
    FoutOpgetreden
    GegevensNietGewijzigd
    FamilieInstellingen
    VolledigeVrijstelling
    VrijstellingHuidigeSeizoen
    GeenVrijstelling
    VrijwilligerAanmeldingGoedkeurenInCms
    TeamcodeAlert
    TeamcodeNietCorrect
    VulCodeIn
    Teamcode4Cijfers
    Teamcode
    TeamcodeControlleren
    KiesSpeler
    KiesSpelerDropdown
    SpelerKoppelen
    GebruikerKoppelen
    DrieKeerFouteCode
    NogGeenOpstellingBekend
    Wissels
    Opmerkingen
    NietGeselecteerd
    Basisplaats
    Wisselspeler
    BtnBeschikbaarheidWijzigen
    EnkeleDag
    LangerePeriode
    NietaangemeldAlsVrijwilligerAlert
    Planning
    PersoonNietBeschikbaarVoorTaak
    ''' <summary>
    ''' PersoonTochBeschikbaarVoorTaak closes the enum at 77, counted from AccountOpheffenHeader at
    ''' 0.
    ''' </summary>
    PersoonTochBeschikbaarVoorTaak
End Enum
''' <summary>
''' Names compare without regard to case, so adding a member such as BtnActiveerBeveiliging
''' alongside btnActiveerBeveiliging would fail to compile as a duplicate.
''' </summary>
Public Enum MultifactorBeveiliging
    btnActiveerBeveiliging
    btnVerwijderBeveiligingsKoppeling
    beveiligingInstellenKop
    beveiligingVerwijderenKop
    scanCodeTekst
    kopieerCodeHulp
    hoeWerktHetTitel
    hoeWerktHetTekst
    geefCodeOpTekst
    koppelenSuccesvol
    codeOnjuist
    geefJeWachtwoordOp
    wachtwoordOnjuist
End Enum
Public Enum NieuwsBeheren
    Actief
    BerichtenTag
    BerichtToevoegenBtn
    BerichtenGoedgekeurd
    BerichtKlaarPublicatie
    BerichtNietActief
    BerichtActief
    BestandGeenGeldigeAfbeelding
    BekijkPreview
    BegindatumOnjuist
    BijsnijdenNieuwscarrousel
    Categorie
    ConceptHoofdletter
    ConfirmVerwijderenNieuwsItem
    CategorienWaarvanSticky
    CategorieDirectPubliceren
    CategoriePublicerenNaGoedkeuring
    EinddatumOnjuist
    EinddatumVoorBegindatum
    FilterStatus
    GereedControle
    Verwijderen
    Algemeen
    Hoofdtekst
    Logboek
    Agenda
    ActiefVanafBegindatum
    ActiefTotEinddatum
    ItemGepubliceerd
    GeenNieuwsBerichtenMelding
    GereedVoorControle
    KiesCategorieBtn
    KiesCategorieCV
    VraagPublicatieAan
    Concept
    ItemNietZichtbaar
    InleidingTekst
    OpgegevenUrlNietCorrect
    Onbekend
    Inactief
    GeenItemGeselecteerd
    GeenRechtenWijzigen
    NieuwsberichtToevoegen
    VerwijderAgendaItem
    NieuwsitemGewijzigd
    BlijfOnderTekens
    Startdatum
    OpslaanConcept
    OpslaanPubliceren
    VoegTagsToe
    KiesPaginaVoorNieuwsItem
    Uur
    Min
    HeeftEindatum
    LaatsteNieuws
    Einddatum
    NieuwsitemTonenVolgende
    Nieuwsarchief
    VinkOnderstaandeAan
    VerwijderAfbeelding
    AfbeeldingOnderschrift
    Auteur
    Tags
    IngediendDoor
    NieuwsitemVerwijzen
    Url
    Pagina
    AgendaItem
    WedstrijdVerslag
    Voorbeschouwing
    NieuwsitemOpgeslagen
    NieuwsitemLog
    NieuwsItemSuccesvolAangepast
    NieuwsitemGoedgekeurdPublicerenBegindatum
    MogelijkeTypes
    AfbeeldingUploadenLabel
    BerichtWijzigenBtnTekst
    BronLabel
    GeadviseerdeBreedte
    Sticky
    HuidigeAfbeeldingLabel
    InleidingLabel
    InleidingRFV
    TekstLabel
    TitelLabel
    TitelRFV
    ToonCategorieen
    Vanaf
    Tot
    Publiceren
    Preview
    VerwijderAfbeeldingConfirm
    ZekerPaginaVerlaten
    ZoekTitel

    ''' <summary>
    ''' The blank line above does not count, so VulAantalNieuwsItems is 94, right after ZoekTitel at
    ''' 93, and VoerAantalIn is 98.
    ''' </summary>
    VulAantalNieuwsItems
    VulGeldigAantalNieuwsItems
    VulAantalBeknopteNieuwsItems
    VulGeldigAantalBeknopteNieuwsItems
    VoerAantalIn

    ''' <summary>
    ''' Nieuws is 99 and ContentTypeNieuwsbericht below is 100, so the six ContentType members run
    ''' 100 to 105.
    ''' </summary>
    Nieuws

    ContentTypeNieuwsbericht
    ContentTypeExternePagina
    ContentTypeMenuitem
    ContentTypeAgenda
    ContentTypeWedstrijdverslag
    ContentTypeVoorbeschouwing
End Enum
Public Enum NieuwsCarouselItemsWidget
    LeesMeer
End Enum
Public Enum NieuwsCtrls
    NieuwsbriefOpgeslagen
    Algemeen
    HtmlVersie
    TekstVersie
    InterneNaam
    Onderwerp
    UitsturenNaar
    BedoeldVoorEmailprogrammas
    PlaceholderInvoegen
    WaarbijEmailBekendIs
    MetOngeldigeEmailAdres
    HebbenZichUitgeschreven
    EerderAlHardBounce
    AdresGaf
    AdressenGaven
    WanneerUDoorgaat
    KiesEenFormulier
    VanDeKeerBeantwoord
    VersturenNaarIedereen
    DitFormulierIn
    PersoonVulde
    PersonenVulde
    ZichtUitgeschreven
    PersoonHeeft
    PersonenHebben
    FormatEerderAlEenHardBounce
    PersoonIs
    PersonenZijn
    PersoonHiervanHeeft
    PersonenHiervanHebben
    ZichUitgeschreven
    VulNaamNieuwsbrief
    VulOnderwerpNieuwsbrief
    GeefHtmlVersieNieuwsbrief
    GeefTekstversieNieuwsbrief
    GeefWaarnaarUitsturen
    Lid

    ''' <summary>
    ''' Lid is 36 and Leden, after the blank line, is 37; the singular and plural pairs that follow
    ''' (Relatie 38, Relaties 39, Persoon 40, Personen 41) stay adjacent only while nothing is
    ''' inserted between them.
    ''' </summary>
    Leden
    Relatie
    Relaties

    Persoon
    Personen
    PersonenWordenVerzonden

    DitSeizoenGekoppeldAan
    StandaardToepassenOp
    Huidig
    SpelendeLeden
    NietSpelendeleden
    LeeftijdVanaf
    LeeftijdTotEnMet
    ''' <summary>
    ''' Functies is 50, the last value, reached from DitSeizoenGekoppeldAan at 43.
    ''' </summary>
    Functies
End Enum
Public Enum NieuwsItem
    DagDDLStandard
    FilterCVDag
    FilterCVMaand
    JaarDDLStandard
    MaandDDLStandard
    MeerNieuws
    ZoekenInNieuws
    GeplaatstDoor
    Gisteren
    KeerGelezen
    LeesMeerOver
    MeerLabel
    GaNaarArchiefLink
    GerelateerdeArtikelen
    ResultatenStringEenResultaat
    ResultatenStringFormat
    ResultatenStringGeenResultaten
    ResultatenStringResultaten
    ''' <summary>
    ''' Vandaag is 18, the last of nineteen members starting from DagDDLStandard at 0.
    ''' </summary>
    Vandaag
End Enum
Public Enum NieuwsSettings
    Nieuws
    MagWordenGereageerd
    NieuwsteReactiesBovenaan
    OverzichtAantal
    OverzichtAantalBeknopte
    NieuwsberichtBekeken
    ToonPublicatieDatum
End Enum
Public Enum NieuwsStatistieken
    GeenBrievenUitgestuurd
    KiesEenVerzending
    LinkNieuwsbriefDelen
    UitschrijvingenNieuwsbrief
    KonNietWordenAfgeleverd
    GemarkeerdAlsSpam
    VolledigScherm
    AantalKeerBekeken
    NieuwsbriefOverlay
End Enum
Public Enum NieuwsUitsturen
    KiesNieuwsbrief
    KiesEenModus
    Instellingen
    Preview
    VerzendingNieuwsbrief
    UitsturenOp
    Onderwerp
    ZalWordenVerzonden
    UitschrijvenSuccesvol
    UitschrijvingBevestigen
End Enum
Public Enum NieuwsVerwijderen
    Nieuwsbrief
    LaatsteUitstuurmoment
    Verwijderen
End Enum
Public Enum NieuwsWachtrij
    NogGeenUitgestuurd
    DatumUitsturen
    TestNieuwsbrief
    Onderwerp
    VerzondenNaarVolgendeEmails
    Test
    NogTeVerzenden
End Enum
Public Enum NieuwsWijzigen
    InterneNaam
    Onderwerp
    DatumAangemaakt
    Wijzigen
    GeenNieuwsbrieven
    ''' <summary>
    ''' Kopiëren is 5 and, like België elsewhere, must be referenced with its accented letter.
    ''' </summary>
    Kopiëren
End Enum
Public Enum Nieuwsbrief
    ''' <summary>
    ''' KiesEenFormulier is 0 here but 16 in NieuwsCtrls, so values from the two enums cannot be
    ''' exchanged even where their member names match.
    ''' </summary>
    KiesEenFormulier
    Kies
    VanTotFormat
    KeerBeantwoord
    OcwLink
    VerstuurNaarIedereen
    DitFormulierIn
    PersoonVulde
    PersonenVulden
    HeeftUitgeschreven
    PersoonHeeft
    PersonenHebben
    EerderAlHardbounce
    AdresGaf
    AdressenGaven
    WanneerUDoorgaatZal
    VoegPlaceholderToe
    ErrorMsgVulNaam
    ErrorMsgVulOnderwerp
    ErrorMsgHtmlVersieRfv
    ErrorMsgTekstVersieRfv
    ErrorMsgDatasourceRfv
    Opslaan
    StandaardToepassenOp
    SpelendeLeden
    NietSpelendeLeden
    Relaties
    LeeftijdVanaf
    Jaar
    LeeftijdTm
    Teams
    Functies
    Huidige
    Personen
    Persoon
    AantalPersonenGeselecteerd
    AantalZonderOfOngeldigMailadres
    AantalUitgeschreven
    AantalHardbounce
    AantalVerzenden
    KiesTeamsOmTeFilteren
    KiesFunctiesOmTeFilteren
    VerzendingAnnuleren
    ReedsVerzonden
    NieuwsbriefSuccesvolVerwijderd
    GeenNieuwsbriefGevonden
    NieuwsbriefVerwijderenConfirm
    NieuwsbriefVerwijderen
    NieuwsbriefKanNietVerwijderdWorden
    TestVersturen
    TestMailadressen
    NietAlleMailadressenGeldig
    ConfirmNieuwsbriefUitsturen
    KiesEenNieuwsbrief
    Volgende
    KiesUitstuurdatum
    NieuwsbriefVersturen
    ''' <summary>
    ''' PubliekeLink is 57, the highest value in Nieuwsbrief.
    ''' </summary>
    PubliekeLink
End Enum
Public Enum OnzeClubWinkel
    Activeer
    BedanktSteun
    BekijkWebwinkels
    ClubWinkelNietGeactiveerd
    DeelAankoopbedrag
    DoeAankoopWebshop
    DoorJou
    DoorgelinktNaar
    GaAkkoordMetVoorwaarden
    GaViaZoekbalk
    GaVoorOnlineAankoop
    GespaardVoorClub
    Goedgekeurd
    HoeDatKan
    InBehandeling
    JaAkkoord
    KleineMoeite
    LeuksteManierSponsoren
    LogInOfRegistreer
    MeerInfo
    MetElkaarVerdienen
    NietsExtra
    OntvangStartSaldo
    OnzeClubWinkelBeschrijving
    OnzeClubWinkelWerking
    PercentageAankoopbedrag
    PersoonlijkSaldo
    PersoonlijkeCommisie
    RuimeKeuze
    SponsorOnzeClub
    TerugOntvangen
    Uitbetaald
    VierHonderdWebshops
    VindWebshop
    VoortaanOnlineAankopen
    Voorwaarden
    ZoDoeJeDat
    ''' <summary>
    ''' ZoekJeWebshop is 37; placing a new member anywhere above it would move it to 38.
    ''' </summary>
    ZoekJeWebshop
End Enum
Public Enum OnzeClubWinkelWidget
    GeenGeactiveerdAccount
    LaatsteSponsorbedragen
    DriehonderdWebshops
    OpgehaaldVoorClub
    SponsorOnzeClub
End Enum
Public Enum Poll
    AantalStemmen
    GeenPollsMelding
    GeslotenOp
    Optie
    Percentage
    PollGeslotenOp
    PollVraag
    Stem
    Stemmen
    Terug
    TotaalAantalStemmen
End Enum
Public Enum PollControls
    AntwoordenLabel
    KiesMenuItem
    BeginDatum
    Einddatum
    Vraag
    Verwijder
    Toevoegen
    PlaatsPollOpAllePaginas
    SelecteerBegindatum
    SelecteerEinddatum
    VulAntwoordIn
    BeginDatumCV
    BeginDatumTBRFV
    CheckDataCV
    EindDatumCV
    EindDatumTBRFV
    KiesPollCV
    MaakPollBtn
    PollAangemaaktMelding
    PollAanmakenCV
    PollWijzigen
    VraagTBRFV
    VulAntwoordInTbPlaceholder
End Enum
Public Enum PollWidget
    ''' <summary>
    ''' PersoonGestemd is 0 and MensenGestemd is 1, so a default-valued PollWidget variable reads as
    ''' PersoonGestemd.
    ''' </summary>
    PersoonGestemd
    MensenGestemd
    Versturen
    GeenPollGeplaatst
    BekijkPollhistorie
End Enum
Public Enum PollWijzigen
    BeginDatumLabel
    EindDatumLabel
    Wijzigen
    Verwijderen
    VerwijderPollConfirm
    VraagLabel
    GeenPollRechten
End Enum
Public Enum PersoonEigenschappen
    PersoonEigenschapEnumPubliceren
    PersoonEigenschapEnumAvgEigenschap
    PersoonEigenschapEnumIntern
    ''' <summary>
    ''' PersoonOnbekendVolledigeNaam is 3, after the three members sharing the PersoonEigenschapEnum
    ''' prefix at 0 to 2.
    ''' </summary>
    PersoonOnbekendVolledigeNaam
End Enum
Public Enum PersoonsgegevensVerwijderen
    MaakJeKeuze
    MaakJeKeuzeLetOpHtmlFormat
    OptieNietVerwijderenFormat
    OptieNietVerwijderenMelding
    OptieVandaagVerwijderenFormat
    OptieVandaagVerwijderenMelding
    ''' <summary>
    ''' VerwerkGemaakteKeuzeBtn is 6, the last of seven members.
    ''' </summary>
    VerwerkGemaakteKeuzeBtn
End Enum
Public Enum Privacyverklaring
    OnjuistBestandsType
    VerklaringOpgeslagen
    PrivacyverklaringUploaden
    ''' <summary>
    ''' A member may share its enum's name, so this one is written
    ''' Privacyverklaring.Privacyverklaring and has the value 3.
    ''' </summary>
    Privacyverklaring
    DownloadLaatsteVerklaring
    GeuploadePrivacyverklaring
End Enum
