''' <summary>
''' Declares two Integer enumerations numbered by position from 0; PublicFolder spans 0 to 30 and
''' Profiel spans 0 to 22.
''' </summary>
Public Enum PublicFolder
    EmailBevestigen
    EmailadresBevestigen
    EmailWachtwoordOnjuist
    EmailWachtwoordAanpassen
    GeefEmailHuidigEnNieuwWachtwoordOp
    GebruikersnaamOfEmail
    GebruikersnaamHerkendEmailMelding
    GeenWwOpgegeven
    HerhaalWachtwoord
    HuidigeWachtwoord
    KiesEenEmailadres
    LinkNietGeldig
    LinkNietMeerGeldig
    ''' <summary>
    ''' NieuwWachtwoord (13) and NieuweWachtwoord (14) are distinct members with distinct values, so
    ''' one cannot stand in for the other.
    ''' </summary>
    NieuwWachtwoord
    NieuweWachtwoord
    NieuweWachtwoordNietOvereen
    NieuwWachtwoordInstellen
    NogmaalsNieuweWachtwoord
    OpnieuwInstellen
    WachtwoordBijwerken
    WachtwoordInvullenNieuwEmailadres
    WachtwoordOngeldig
    WachtwoordEisen
    WachtwoordvergetenCms
    WachtwoordSuccesvolGewijzigd
    WachtwoordSuccesvolGewijzigdEmail
    VulHuidigWachtwoordIn
    VulNieuwWachtwoordIn
    VulNieuwWachtwoordNogmaalsIn
    OpgegevenWachtwoordenNietGelijk
    GeenResultatenGevonden
End Enum

Public Enum Profiel
    Verjaardag
    EmailadresSecundair
    EmailadresTertiair
    SpelerNietGevonden
    Paspoort
    DoelpuntenKaarten
    SpelerGeenDoelpuntOfKaart
    Terug
    OverigeWedstrijden
    Doelpunten
    SpelerNietGescoordCompetitie
    Kaarten
    SpelerGeenKaartenCompetitie
    Assists
    ''' <summary>
    ''' This member shares its enum's name, so outside code writes it as Profiel.Profiel; its value
    ''' is 14.
    ''' </summary>
    Profiel
    Instellingen
    Vrijwilligers
    Team
    Afwezigheid
    Opstelling
    Uitloggen
    AVG
    AVGInstellingen
End Enum
