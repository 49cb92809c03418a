''' <summary>
''' Declares four Integer enumerations numbered by position from 0; SponsorWidget has a single
''' member, so its value 0 is also the default of any unassigned SponsorWidget variable.
''' </summary>
Public Enum SponsorWidget
    SelecteerSponsorAfbeeldingen
End Enum

''' <summary>
''' Its 104 members fall into prefixed runs (Stap, SponsorgegevensFront, AdresgegevensCtrl,
''' ContactpersoonCtrl, FactuurCtrl, SponsorgegevensCtrl, SponsorTypeAdres) numbered straight
''' through from 0 to 103, so adding a member inside an early run shifts every later run.
''' </summary>
Public Enum SponsorBeeldbank
    ''' <summary>
    ''' The four Stap members take 0 to 3, and the message members follow directly at 4 to 7.
    ''' </summary>
    StapSponsorAanmaken
    StapAdresgegevens
    StapFactuurgegevens
    StapContactpersoon
    ContactpersoonOpgeslagenMessage
    WizardDoorlopenMessage
    ContactpersoonVerwijderenMessage
    AdresgegevensGewijzigdMessage
    ''' <summary>
    ''' SponsorgegevensFrontTitel is 8; the SponsorgegevensFront run continues to 35, which is
    ''' SponsorgegevensFrontContactpersoonToevoegenButton.
    ''' </summary>
    SponsorgegevensFrontTitel
    SponsorgegevensFrontSponsorgegevensVan
    SponsorgegevensFrontBedrijfsgegevensVan
    SponsorgegevensFrontMailadres
    SponsorgegevensFrontTelefoon
    SponsorgegevensFrontWebsite
    SponsorgegevensFrontKvk
    SponsorgegevensFrontDebiteurNr
    SponsorgegevensFrontGeboortedatum
    SponsorgegevensFrontOprichtingsdatum
    SponsorgegevensFrontSoortSponsor
    SponsorgegevensFrontOpmerkingen
    SponsorgegevensFrontFactuurgegevensTitel
    SponsorgegevensFrontFactuurnaam
    SponsorgegevensFrontFactuurTav
    SponsorgegevensFrontFactuurMailadres
    SponsorgegevensFrontFactuurAdres
    SponsorgegevensFrontFactuurPostcode
    SponsorgegevensFrontFactuurPlaats
    SponsorgegevensFrontGegevensWijzigenButton
    SponsorgegevensFrontAdresgegevensTitel
    SponsorgegevensFrontAdressenBeherenButton
    SponsorgegevensFrontContactpersonenTitel
    SponsorgegevensFrontContactpersoon
    SponsorgegevensFrontContactpersoonWijzigenButton
    SponsorgegevensFrontContactpersoonVerwijderenConfirm
    SponsorgegevensFrontContactpersoonVerwijderenButton
    SponsorgegevensFrontContactpersoonToevoegenButton
    ''' <summary>
    ''' The AdresgegevensCtrl run covers 36 to 47.
    ''' </summary>
    AdresgegevensCtrlNotValidated
    AdresgegevensCtrlTypeAdres
    AdresgegevensCtrlStraat
    AdresgegevensCtrlHuisNr
    AdresgegevensCtrlHuisNrToevoeging
    AdresgegevensCtrlPlaats
    AdresgegevensCtrlPostcode
    AdresgegevensCtrlLand
    AdresgegevensCtrlExtraAdresBtn
    AdresgegevensCtrlOpslaanEnVolgendeBtn
    AdresgegevensCtrlOpslaanBtn
    AdresgegevensCtrlOverslaanBtn
    ''' <summary>
    ''' The ContactpersoonCtrl run covers 48 to 65; the Rfv and Cv members at its end are ordinary
    ''' members like the rest, numbered 63 to 65.
    ''' </summary>
    ContactpersoonCtrlAanhef
    ContactpersoonCtrlNaam
    ContactpersoonCtrlVoornaam
    ContactpersoonCtrlTussenvoegsel
    ContactpersoonCtrlAchternaam
    ContactpersoonCtrlMailadres
    ContactpersoonCtrlTelefoonnummer
    ContactpersoonCtrlFunctie
    ContactpersoonCtrlGeboortedatum
    ContactpersoonCtrlOpmerkingen
    ContactpersoonCtrlOpslaanBtn
    ContactpersoonCtrlWijzigenBtn
    ContactpersoonCtrlTekstMan
    ContactpersoonCtrlTekstVrouw
    ContactpersoonCtrlTekstOnbekend
    ContactpersoonCtrlRfvVoornaam
    ContactpersoonCtrlRfvAchternaam
    ContactpersoonCtrlCvAanhef
    ''' <summary>
    ''' The FactuurCtrl run covers 66 to 73.
    ''' </summary>
    FactuurCtrlTitel
    FactuurCtrlFactuurnaam
    FactuurCtrlTav
    FactuurCtrlMailadres
    FactuurCtrlOpslaanBtn
    FactuurCtrlOverslaanBtn
    FactuurCtrlCvFactuurMailadres
    FactuurCtrlRfvFactuurNaam
    ''' <summary>
    ''' The SponsorgegevensCtrl run covers 74 to 99 and ends with
    ''' SponsorgegevensCtrlSponsorEnumParticulier.
    ''' </summary>
    SponsorgegevensCtrlTitel
    SponsorgegevensCtrlRfvNaamMelding
    SponsorgegevensCtrlRfvSoortSponsorMelding
    SponsorgegevensCtrlCvMailadresMelding
    SponsorgegevensCtrlCvTelefoonMelding
    SponsorgegevensCtrlCvOprichtingsdatumMelding
    SponsorgegevensCtrlSoortSponsor
    SponsorgegevensCtrlNaam
    SponsorgegevensCtrlMailadres
    SponsorgegevensCtrlTelefoonnummer
    SponsorgegevensCtrlWebsite
    SponsorgegevensCtrlWebsiteHoverTitle
    SponsorgegevensCtrlKvkNummer
    SponsorgegevensCtrlDebiteurNr
    SponsorgegevensCtrlOprichtingsdatum
    SponsorgegevensCtrlGeboortedatum
    SponsorgegevensCtrlOpmerkingen
    SponsorgegevensCtrlCvFactuurMailadresMelding
    SponsorgegevensCtrlFactuurgegevensTitel
    SponsorgegevensCtrlFactuurnaam
    SponsorgegevensCtrlFactuurTav
    SponsorgegevensCtrlFactuurMailadres
    SponsorgegevensCtrlOpslaanBtn
    SponsorgegevensCtrlWijzigenBtn
    SponsorgegevensCtrlSponsorEnumBedrijf
    SponsorgegevensCtrlSponsorEnumParticulier
    ''' <summary>
    ''' The four SponsorTypeAdres members come last, at 100 to 103, so members appended after them
    ''' leave every existing value unchanged.
    ''' </summary>
    SponsorTypeAdresAlgemeen
    SponsorTypeAdresPostadres
    SponsorTypeAdresBezoekadres
    SponsorTypeAdresFactuuradres
End Enum

''' <summary>
''' SponsorLocatie spans 0 to 6; its BeschikbaarBeeldmateriaal is 1 and is unrelated to
''' Sponsorgroepen.BeschikbaarBeeldmateriaal, which is 5.
''' </summary>
Public Enum SponsorLocatie
    Beeldmateriaal
    BeschikbaarBeeldmateriaal
    IngezetBeeldmateriaal
    LocatieGeenBeeldmateriaal
    MeldingGeenBeeldmateriaal
    SponsorInzetten
    Sponsortype
End Enum

''' <summary>
''' Sponsorgroepen spans 0 to 47; most members follow alphabetical order but some do not, so
''' position rather than name decides each value.
''' </summary>
Public Enum Sponsorgroepen
    AirtimePerBannerPerUur
    BannersInBeeldPerUur
    BannerVolgordeZelfBepalen
    BeeldmateriaalGelijkmatigEnRandom
    BeeldmateriaalSelecteren
    BeschikbaarBeeldmateriaal
    EenBannerInBeeld
    Elke
    EnOokDeBijbehorendeSlideshows
    Fullscreen
    ''' <summary>
    ''' GeenBeeldmateriaalMeldingFormat (10) and GeenSlideshowsMeldingFormat (11) are plain integer
    ''' values like the others; the enum itself holds no format text.
    ''' </summary>
    GeenBeeldmateriaalMeldingFormat
    GeenSlideshowsMeldingFormat
    GeenSponsorgroepenGevonden
    Horizontaal
    Hybride
    HybrideGeenVolgordeMogelijkheid
    Ingezet
    Inzetten
    KeerPerUurEn
    Layout
    LayoutWijzigingBeeldmateriaalKiezen
    NogGeenBeeldmateriaalGekozen
    NietZichtbaarSlideshows
    OpgegevenInstellingenResulterenIn
    Orientatie
    Resultaat
    Seconden
    SecPerUur
    SlideshowNietTeKiezenDoorOrientatie
    Slideshows
    SlidesMetBeeldmateriaal
    SecondenPerKeer
    Sluiten
    Sponsor
    SponsorgroepNaamTBHelp
    SponsorgroepNaamTBVerplicht
    SponsorgroepToevoegen
    SponsorgroepVerwijderd
    SponsorgroepVerwijderenConfirm
    SponsoringAfspraakFormat
    ToonElkBeeldmateriaal
    Verticaal
    VerwijderDezeSponsorgroep
    Weging
    WegingPercentagePrefix
    WegingPercentageSuffix
    WegingUitleg
    WijzigVolgordeDoorTeSlepen
End Enum
