''' <summary>
''' Has forty-eight members numbered 0 to 47 by position. The blank-line groups, including the
''' double breaks, add no gaps, so GeefFormulierTitel is 21 and VulCorrecteEmail is 47. Moving one
''' member up or down changes its number and the numbers of all members between its old and new
''' places.
''' </summary>
Public Enum FormulierControls
    FormulierGekopieerdBewerk
    KoppelenAanMenuItem

    ActiefVanaf

    BedragGeenLetters
    ConfirmVerwijderenVraag

    FormulierHeeftEinddatum
    Einddatum

    RegelenBezoekersAccount
    DoorsturenIdealBancontact
    GebruikerDirectBetaling
    GebruikerInformerenKoppelenBezoekersaccount
    DoorsturenKopperlenAccount


    BasisInstellingenAlgemeenFormulier
    ExtraAfTeRekenen

    BetalenInvullenFormulier
    KopieFormulierMailen
    MeerdereAdressenKomma
    BegeleidendeEmailtekst

    Vragen
    FormulierAanmaken
    GebruikerOntvangtMail


    GeefFormulierTitel
    GeefEinddatumFormulier
    GeefStartdatumFormulier
    IsGeenGeldigEmail
    IngevuldeEmailNietOvereen
    IngevuldeBedragNietOvereen
    KopieerDitFormulier
    Kopie
    NieuweVraagToevoegen
    Nieuwbedrag


    BegeleidendeTekst

    TypeAntwoord
    AntwoordIsVerplicht
    IndienIngevuld

    KeuzeItems
    EenPerRegel

    BijhorendeEmailadressen
    BijhorendePrijzen
    ''' <summary>
    ''' Bedrag is 39 here but 61 in Crowdfunding, so a value from one enum cannot stand for the
    ''' other.
    ''' </summary>
    Bedrag

    Annuleren
    Opslaan

    MaxAantalInschrijvingen
    LaatLeegVoorOnbeperktAantalInschrijvingen
    VerplichtVeld

    VraagToevoegen
    VulCorrecteBedragen
    VulCorrecteEmail
End Enum
