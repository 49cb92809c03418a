''' <summary>
''' Has fifty-one members numbered 0 to 50 by position. The blank lines add no gaps, so
''' Oudergegevens is 38 and Voorletters is 50. Relatienummer (43) and GeenRelatienummer (24) are
''' separate members, and so are Voorletters and GeenVoorletters (26).
''' </summary>
Public Enum InschrijfFormulier
    AkkoordPrivacyverklaringKnvb
    AkkoordPrivacyverklaringClub
    Aanmelden
    BedanktAanmeldingContact
    BedanktAanmeldingContactMetBetaling
    Contact
    EerderLidVanVereniging
    ''' <summary>
    ''' The twenty-two Geen members from here to GeenVorigeClubGeselecteerd occupy the unbroken
    ''' range 7 to 28. Inserting a member among them shifts every later value, from Geslacht (29)
    ''' onward.
    ''' </summary>
    GeenAchternaam
    GeenDataserviceGeactiveerd
    GeenEmailadres
    GeenEinddatumVorigeLidmaatschap
    GeenGeboortedatum
    GeenSport
    GeenGeslacht
    GeenHuisnummer
    GeenNationaliteit
    GeenLand
    GeenOuderEmail
    GeenOudernaam
    GeenOuderTelefoonnummer
    GeenPostcode
    GeenPlaats
    GeenPrivacyVerklaring
    GeenStraat
    GeenRelatienummer
    GeenVerenigingscode
    GeenVoorletters
    GeenVoornaam
    GeenVorigeClubGeselecteerd
    Geslacht
    JeGegevens
    LinkPrivacyverklaringKnvb
    LinkPrivacyverklaringClub
    MaakEenKeuze
    Mobiel
    Nationaliteit
    OngeldigeGeboortedatum
    Opzegdatum

    Oudergegevens
    OuderNaam
    OuderTelefoonnummer
    OuderEmailadres
    PostcodePlaats

    Relatienummer
    Sport
    TelefoonnummerVast
    TweedeNationaliteit
    Toev
    Verenigingscode
    VoormaligHuidigeVereniging
    Voorletters
End Enum
