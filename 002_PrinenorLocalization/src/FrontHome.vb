''' <summary>
''' Has fourteen members numbered 0 to 13. The blank-line groups leave no gaps, so Hoofdsponsor is 7
''' and VoegEigenWidgetsPagina is 13.
''' </summary>
Public Enum FrontHome
    VolgOns
    VolgOnsOp
    Menu
    Widgets
    MeerNieuws
    ClubNieuws
    Nieuwsoverzicht

    Hoofdsponsor
    Wedstrijdverslagen
    AlleVerslagen

    Info
    Sponsors

    Sluiten
    VoegEigenWidgetsPagina
End Enum
