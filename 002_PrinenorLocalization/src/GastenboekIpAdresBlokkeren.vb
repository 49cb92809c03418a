''' <summary>
''' Has eight members numbered 0 to 7. The blank lines add no gaps, so Toevoegen is 6.
''' </summary>
Public Enum GastenboekIpAdresBlokkeren
    GeenIpAdressen
    GeblokkeerdeIpAdressen
    IpAdresSuccesvolGeblokkeerd

    BlokkeringOpgeheven
    ReedsGeblokkeerd
    HefBlokkeringOp

    Toevoegen
    Verwijder
End Enum
