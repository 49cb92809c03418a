''' <summary>
''' Has twenty-two members valued 0 to 21 by position, and the blank lines are skipped. VulBerichtIn
''' is 13 here but 11 in Forum, and WachtwoordVergeten is 20 here but 12 in Inloggen.
''' </summary>
Public Enum Gastenboek
    BerichtVersturen
    GeefAanGeenRobot
    IkBenGeregistreerd
    IkBenNietGeregistreerd

    LetOpReactie

    NaamAlGeregistreerd
    NieuweReactieNotificatie
    OngeldigNaamWachtwoord
    Op

    Reacties
    Reageren

    SuccesUitlog

    TekenGastenboek

    VulBerichtIn
    VulJuistgetalIn
    VulNaamIn
    VulOpgegevenGetalIn

    IngelogdAls
    VulIn
    Uitloggen
    WachtwoordVergeten

    InloggenEnBerichtVersturen
End Enum
