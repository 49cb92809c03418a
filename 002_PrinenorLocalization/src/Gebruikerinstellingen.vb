''' <summary>
''' Keys with no explicit values, so each member's number is its position counting up from 0, and
''' nothing in the enum ties these numbers to any other enum's numbering.
''' </summary>
Public Enum Gebruikerinstellingen
    ''' <summary>
    ''' Tussenvoegsel is 23 here and 1 in GebruikerAlgemeen. HerhaalWachtwoord is 2 here and 7
    ''' there.
    ''' </summary>
    GebruikersNaamIngebruik
    EmailInGebruik
    HerhaalWachtwoord
    OnjuistGeboortedatum
    GevuldeGeboortedatum
    VoornaamNietIngevuld
    AchternaamNietIngevuld
    WachtwoordEisen
    EmailAdresMist

    ''' <summary>
    ''' The blank line does not restart the numbering, so this is 9, one after EmailAdresMist at 8.
    ''' </summary>
    AlgememeInstellingen
    AvatarUploaden
    Emailadres
    EmailNotificaties
    ForumOnderschrift
    OuderVerzorger
    Regel
    VrijwilligerInstellingen
    VrijwilligerAanmeldingControle
    TypeVrijstelling
    ZekerPersoonVerwijderenUitGroep
    Verwijder
    AfwachtingGoedkeuring
    VoegPersoonToe
    Tussenvoegsel
    TakenVoorkeur
    ''' <summary>
    ''' This last member is 25, and inserting a member above it shifts every later number.
    ''' </summary>
    TakenVoorTeam
End Enum
