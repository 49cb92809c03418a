''' <summary>
''' Thirty-two text keys, valued 0 to 31, for the order overview: order statuses, payment and
''' shipping methods, order lines and exports.
''' </summary>
Public Enum BestellingOverzicht
    TeVerzendenAfTeHalen
    NogNietBetaald
    Geannuleerd
    Afgehandeld
    GeenBestellingenGevonden
    Betaalmethode
    Verzendmethode
    Productnaam
    Extra
    Aantal
    PrijsStuk
    Totaal
    Verzendkosten
    BtwPercentage
    KlantOpmerkingen
    Factuuradres
    Afleveradres
    Details
    Bestelling
    Maat
    Afhalen
    Opsturen
    Ideal
    Bancontact
    Vooruitbetaling
    BetalingBijAfhalen
    ExporteerBestellingen
    ExporteerBestellingenOrderregels
    ToonVolledigeLijst
    NietGekozen
    Betaald
    BestellingenCompleet
End Enum
