''' <summary>
''' Has fifteen members numbered 0 to 14. The six Vul members for the two addresses sit at 6 to 11,
''' and MeldingContactGegevensChecken, after the blank line, is 14.
''' </summary>
Public Enum LayoutClubGegevens
    VulContactgegevensIn
    ContactgegevensOnbekend
    ContactgegevensInvullen
    EmailAlternatief
    GegevensOpgeslagen
    Contactpersonen
    VulStraatBezoek
    VulPostcodeBezoek
    VulPlaatsBezoek
    VulStraatPost
    VulPostcodePost
    VulPlaatsPost
    Bezoekadres
    Postadres

    MeldingContactGegevensChecken
End Enum
