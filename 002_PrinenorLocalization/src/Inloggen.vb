''' <summary>
''' Has twenty-two members numbered 0 to 21. The member Inloggen (10) shares the enum's name and is
''' written Inloggen.Inloggen. WachtwoordVergetenLink, after the blank line, is 21.
''' </summary>
Public Enum Inloggen
    Uitgelogd
    IngelogdPaginaBekijken
    Registreren
    VulEmailIn
    GeldigEmail
    VulWachtwoordIn
    Emailadres
    Wachtwoord
    SessieVerlopen
    SuccesvolUitgelogd
    Inloggen
    Verificatiecode
    WachtwoordVergeten
    AccountNietBevestigd
    AccountOpnieuwLinkGestuurd
    TeVaakInloggen
    WachtwoordOnjuist
    EmailNietBekend
    EmailadresReedsGekoppeldMelding
    PaginaAlBezocht
    VerificatieOnjuistLogOpnieuwIn

    WachtwoordVergetenLink
End Enum
