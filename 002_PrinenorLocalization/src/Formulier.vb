''' <summary>
''' Numbers its 46 members from 0 to 45 in declaration order. The blank lines only group the source
''' and leave no gaps. MenuitemOverlaptFormulier, just after the first break, is 14, and
''' IBANTextboxCVErrorMessage, after the double break, is 17. Because the numbers come only from
''' position, sorting a group or inserting a member renumbers everything after the change.
''' BetalingMislukt is 2 here but 33 in Crowdfunding.
''' </summary>
Public Enum Formulier
    Aantal
    BetalingGeannuleerd
    BetalingMislukt
    BetalingSuccesvol
    BetalingsbewijsFormulier
    DatumIngevuld
    DownloadLinkTekst
    FormulierBasisbedrag
    FormulierBlijftGeldigtot
    FormulierGeldigNogTot
    FormulierInactief
    FormulierSuccesvolVerzonden
    FormulierVerzonden
    FormulierWordActiefOp

    MenuitemOverlaptFormulier
    MaxAantalInschrijvingenBereikt
    MinimaalAanvinken


    IBANTextboxCVErrorMessage
    IBANTextboxRFVErrorMessageFormat
    IDealCheckboxListCVErrorMessageFormat
    IDealDropdownListRFVErrorMessageFormat
    IDealTextboxAmountRFVErrorMessageFormat
    IDealTextboxAmountAantalLabel

    IsVerplicht

    KopieIngevuldFormulier

    MogelijkheidBetalenVerlopen

    Om
    OnbekendeSisowStatus
    OpDatumIngevuld

    SelecteerBank
    SelecteerBetaalmethode
    SelecteerEenBank
    SelecteerUwBank
    StatusVanBetalingGecontroleerd

    TransactieOmschrijvingFormulier

    Vacature

    Verzenden
    VerzendenEnAfrekenen

    VulGeldigeDatumIn
    VulGeldigeTijdIn
    VulGeldigEmailIn
    VulGetalIn

    VraagTussenvoegen
    VraagMeerdereKerenVoor

    VacatureFormulierMelding
    AanmeldFormulierMelding
End Enum
