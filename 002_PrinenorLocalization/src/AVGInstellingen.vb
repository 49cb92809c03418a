''' <summary>
''' Names the data-retention and anonymisation settings texts; each member's name, not its implicit
''' value from 0 to 12, becomes a localization key.
''' </summary>
Public Enum AVGInstellingen
    AutomatischEenMaandVerwijderen
    AutomatischTweeJaarVerwijderen
    AnonimiserenVAKanelen
    InactiefPersoonAnonimiseren
    LidGeeftAanVerwijderdTeWillenWorden
    PersonenOnderDe
    PersoonsgegevensBewaartermijn0Seizoenen
    PersoonsgegevensBewaartermijn0SeizoenenHelpTekst
    PersoonsgegevensBewaartermijn2Seizoenen
    PersoonsgegevensBewaartermijn2SeizoenenHelpTekst
    KiesPersoonsgegevensBewaartermijn
    PersoonsgegevensGeenBewaartermijn
    PersoonsgegevensGeenBewaartermijnHelpTekst
End Enum
