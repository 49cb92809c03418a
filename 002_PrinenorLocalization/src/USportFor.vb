''' <summary>
''' Declares one Integer enumeration of 38 members, numbered by position from 0 to 37.
''' </summary>
Public Enum USportFor
    AuthenticatieDisclaimer
    AuthenticatieMislukt
    AuthenticatieTotStandGebracht
    AuthenticeerBtnTekst
    Emailadres
    GeauthenticeerdMetUSportFor
    GeenUSportForKoppelingMelding
    GeenUSportForVeldenMelding
    GeenVaVeldenMelding
    InfoPrivate
    InfoPrivateDetails
    InfoPublic
    InfoPublicDetails
    InfoScheduled
    Inplannen
    InstellingenOpgeslagenMelding
    MaakVerbindingMetUSportFor
    MinutenOpnemenVoorafLabel
    MinutenOpnemenAchterafLabel
    OpnameMakenMislukt
    Opnames
    OpnameVerwijderenMislukt
    Opnemen
    OpnemenModalTitle
    UitPlanningHalen
    UsfVeld
    UsfVeldtekst
    UwUSportForClubcode
    VaVeldtekst
    VeldenKoppelenSuccesvol
    VeldenNietGekoppeld
    VulJeEmailadresIn
    VulJeWachtwoordIn
    Wachtwoord
    WedstrijdIsAfgelopen
    WedstrijdOpnameStaatVast
    ''' <summary>
    ''' GELUID (36) and FULLSCREEN (37) are the last members; because Visual Basic names ignore
    ''' case, no member spelled Geluid or Fullscreen can be added beside them.
    ''' </summary>
    GELUID
    FULLSCREEN
End Enum
