''' <summary>
''' Declares named Integer constants that Visual Basic numbers from zero in declaration order,
''' because no member sets a value. Opgehaald is 0, Anoniem is 1, and TabStatistiekenStreefbedrag is
''' 110, the last of 111 members. Any numeric value that is stored or compared therefore depends on
''' position. Inserting or reordering a member shifts every later value by one, while appending
''' after the last member keeps all existing numbers.
''' </summary>
Public Enum Crowdfunding
    Opgehaald
    Anoniem
    BekijkAfgelopenCampagne
    BeschikbareBeloningen
    DagenTeGaan
    DoeMee
    Donateurs
    ExporteerDonaties
    UwGegevens
    NaamVerplicht
    StraatVerplicht
    HuisnummerVerplicht
    LaatsteUpdates
    PostcodeVerplicht
    PlaatsVerplicht
    EmailVerplicht
    VulGeldigEmail
    DonatieBericht
    AnoniemDoneren
    Volgende
    DonatieOverzicht
    Donaties
    GeselecteerdeBeloning
    ''' <summary>
    ''' SelecteerUwBank (23) and SelecteerEenBank (24) also exist in Formulier, where they are 32
    ''' and 31, so a number taken from one enum does not name the same member in the other.
    ''' </summary>
    SelecteerUwBank
    SelecteerEenBank
    Afrekenen
    BedanktVoorDonatie
    BetalingGelukt
    Van
    Vanaf
    AanDeActie
    NogmaalsHelpenDelenSocial
    TweetDonatieGedaanJijOok
    BetalingMislukt
    CampagneGesloten
    GaDoor
    XGekozen
    BetalingGeannuleerd
    BetalingVerlopenProbeerOpnieuw
    BetalingMisluktProbeerNogmaals
    Gegevens
    Overzicht
    Afronden
    DonatieOntvangenVan
    GekozenBeloning
    Inleiding
    HeeftEenEinddatum
    Einddatum
    AfbeeldingUploaden
    AfbeeldingKiezen
    AndereAfbeeldingKiezen
    Verwijder
    Streefbedrag
    Tekst
    BedanktTekst
    BedanktTekstWordtGebruikt
    MinimumBedrag
    Omschrijving
    VoegEenBeloningToe
    Bewerk
    Donateur
    Bedrag
    BeloningOntvangen
    VoegHandmatigeDonatieToe
    Mailadres
    DonatieBedrag
    Beloning
    Opmerking
    BinnenBasisInstellingen
    ActieveCampagnes
    Sluiten
    Verwijderen
    Verbergen
    Tonen
    WijzigingenSuccesvol
    GeslotenCampagnes
    ''' <summary>
    ''' This member has the same name as the enum itself, so code reaches it as
    ''' Crowdfunding.Crowdfunding, and its value is 76.
    ''' </summary>
    Crowdfunding
    CrowdfundingInstellingen
    SisowMerchantId
    SisowMerchantKey
    TabAlgemeenRfvTitelMelding
    TabAlgemeenRfvInleidingMelding
    TabAlgemeenRfvStreefbedragMelding
    TabAlgemeenCompareValidatorStreefbedragMelding
    TabAlgemeenTitelPlaceholder
    TabAlgemeenInleidingPlaceholder
    TabAlgemeenBtnOpslaan
    TabAlgemeenBtnWijzigen
    TabBeloningenMinimumbedragRFVMelding
    TabBeloningenTitleRFVMelding
    TabBeloningenMinimumbedragRegexMelding
    TabBeloningenBtnOpslaan
    TabBeloningenAantalGekozenTekst
    TabCampagneUpdateTitelPlaceholder
    TabCampagneUpdateTekstPlaceholder
    TabCampagneUpdateBtnOpslaan
    TabDonatiesREVMailadresMelding
    TabDonatiesBedragRegexMelding
    TabDonatiesRFVBedragMelding
    TabDonatiesCVBedragEnBeloningMelding
    TabDonatiesRFVDatumMelding
    TabDonatiesTbNaamPlaceholder
    TabDonatiesTbMailadresPlaceholder
    TabDonatiesCbBeloningOntvangenTekst
    TabDonatiesbtnDonatieToevoegen
    TabDonatiesSelecteerEenBedrag
    TabStatistiekenDonatieBedrag
    TabStatistiekenDonatieGrafiekTitel
    TabStatistiekenDonatieGrafiekSubtitel
    TabStatistiekenOpgehaaldBedrag
    TabStatistiekenStreefbedrag
End Enum
