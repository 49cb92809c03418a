''' <summary>
''' Has thirteen members numbered 0 to 12. ForumBericht through WedstrijdverslagReactie form one
''' contiguous block from 7 to 11.
''' </summary>
Public Enum GastenboekBerichtenVerwijderen
    Zoekterm
    Type
    Tekst
    IpAdres
    GeenResultaten
    VulTekstIn
    ZekerBerichtVerwijderen

    ForumBericht
    GastenboekBericht
    GalleryBericht
    NieuwsberichtReactie
    WedstrijdverslagReactie

    ZoekBtnTekst
End Enum
