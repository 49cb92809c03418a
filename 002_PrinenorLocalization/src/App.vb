''' <summary>
''' Text keys for the mobile app settings, app menu and push notifications, 29 in all with values 0
''' to 28, the self-named App member being 13.
''' </summary>
Public Enum App
    Team
    Formaat
    MobieleAppOptioneel
    Preview
    AppMenuPlatTonen
    AppMenuGewijzigd
    PushNotificatieGestuurd
    NotificatieLatenUitsturen
    AantalAbonneesNotificaties
    PushNotificatieTekst
    LetOpHouBeknopt
    VerzondenNotificaties
    GeenAlgemeneVerstuurd
    ''' <summary>
    ''' This member shares the enum's name. Its key is "Prinenor.Localization.App.App".
    ''' </summary>
    App
    AnalyticsTracking
    TrackingIdVoorBijhouden
    TitelTBErrorMessage
    NotificatieTekstTBErrorMessage
    VerzendenBtnText
    TreeCVErrorMessage
    AppMenuOpslaanBtn
    ''' <summary>
    ''' The EnumApp members are ordinary names; their keys end, for example, in App.EnumAppNieuws.
    ''' </summary>
    EnumAppNieuws
    EnumAppAfgelastingen
    EnumAppProgramma
    EnumAppUitslagen
    EnumAppVrijwilligerrooster
    EnumAppTopscorers
    EnumAppTeamSponsor
    AppTeamsDropdown
End Enum
