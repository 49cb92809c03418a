''' <summary>
''' Sixty text keys, valued 0 to 59, for membership fees, invoices, reminders, payment links and
''' products.
''' </summary>
Public Enum ClubContributieEnFacturatie
    AantaldagenHoger
    AnnuleerFactuur
    BetaallinkGekopieerd
    BetalenPer
    BestandsNaam
    BestandsNaamUitgebreid
    BekijkFactuur
    BovenstaandeFacturenBekeken
    CFToegepastOpPersonenExportBestandsNaam
    Clublid
    EnUitsturen
    ExtraProducten
    FactuurAanmaken
    FactuurAnnulerenKiesDezeOptie
    FactuurAnnulerenNietHergenererenInfo
    FactuurAnnulerenWelHergenererenInfo
    FactuurUitsturen
    FactuurNogmaalsUitsturen
    GeefOmschrijving
    GeefBtwTarief
    GeenProductenAangemaakt
    GeselecteerdeHerinneringen
    HerinneringenUitsturen
    HerinneringUitsturen
    InclBtw
    KiesStandaarTermijn
    KiesMinimaaleenTermijn
    KiesTeamFilteren
    KiesProductOfTekst
    KiesPersoon
    ''' <summary>
    ''' Kies here has its own key, distinct from Algemeen.Kies and Afgelastingen.Kies.
    ''' </summary>
    Kies
    KopieerBetaallink
    ''' <summary>
    ''' Moving members changes their implicit values but not their keys, which come from the names
    ''' alone.
    ''' </summary>
    Los
    ToonOverzichtFacturen
    OpenstaandeFacturen
    OpgegevenBedragenGeldig
    SelecteerMinimaalEenFactuur
    SpelendLid
    StorneringmailUisturen
    Relatienummer
    Relatie
    Periodiek
    PlatteLijst
    ProductVerwijderen
    ProductNaamBestaatAl
    VulNaamProduct
    VulBedragProduct
    VulFactuurRegels
    Uitgebreid
    UitsturenNietMogelijk
    ZetOpBetaald
    ''' <summary>
    ''' The Zeker members are separate keys from the matching action members, such as
    ''' ZekerFactuurUitsturen beside FactuurUitsturen.
    ''' </summary>
    ZekerFactuurAnnuleren
    ZekerFactuurBetaald
    ZekerFactuurNogmaalsUitsturen
    ZekerFactuurUitsturen
    ZekerGeselecteerdeUitsturen
    ZekerHerinneringUisturen
    ZekerProductVerwijderen
    ZekerStorneringmailUitsturen
    ZekerGetoondeUitsturen
End Enum
