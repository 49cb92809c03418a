''' <summary>
''' Lists the text keys for cancellation notices, subscriptions, SMS and e-mail notifications;
''' GetEnumValues turns each member into a key made of the enum's full name plus the member name,
''' yielding 108 keys.
''' </summary>
Public Enum Afgelastingen
    Afgelast
    Herkeuren
    Status
    Wedstrijd
    Notificatie
    AanmeldingSuccesvol
    Abonneren
    AfgelastingenPerEmailOntvangenTitel
    AfgelastingenPerSmsOntvangenTitel
    AfgelastingenViaEmail
    AfgelastingenViaSms
    AfmeldingEmailSucces
    AfmeldingEmailTeamSucces
    EenEmailVerzonden
    EmailAfmeldInstructies
    ErGingIetsMis
    Herkeuring
    Kies
    KiesEenTeam
    KiesJeTeam
    Naar
    OpgegevenEmailOngeldig
    Reden
    SmsKostenEnAfmeldInstructies
    Teams
    Trainingen
    Wedstrijden
    Abonnees
    AfgelastHerkeuren
    AfgelastingenSuccesvolOpgeslagen
    Beide
    Boodschap
    EmailToestaan
    ''' <summary>
    ''' GeenLegeSms and GeenLegeSmsVerstuurd are separate members, so each gets its own key and
    ''' text.
    ''' </summary>
    GeenLegeSms
    GegevensBijgewerkt
    Herkeuringen
    LosseAfgelasteTraining
    NiemandGeabonneerdAfgelastingen
    NiemandGeabonneerdClub
    NietAfgelast
    SmsNietMeerDan
    SmsToestaan
    StandaardAlleenDeTrainingen
    TeVerzendenBericht
    ''' <summary>
    ''' Team also appears in Algemeen and App, but the enum name in the key keeps them apart, so
    ''' each has its own text.
    ''' </summary>
    Team
    Thuiswedstrijden
    Toon
    TypeNotificatie
    UitgestuurdDoor
    Uitwedstrijden
    Verzenddatum
    Van
    Tot
    Ingepland
    Uitgestuurd
    ''' <summary>
    ''' Warning and Success are plain member names like the rest, so their keys end in .Warning and
    ''' .Success.
    ''' </summary>
    Warning
    Success
    VinkTeamAan
    VerzendGeselecteerd
    VinkMinimaalEen
    TrainingsAfgelastingen
    TrainingenOpAfgelast
    AfgelastingenHerkeuringen
    WordtHerkeurd
    GeenToekomstigeWeAfgelastingen
    GeenToekomstigeTrAfgelastingen
    EenWedstrijd
    DatumWedstrijden
    EenTraining
    DatumTrainingen
    Notificatiesuitgestuurd
    NietAlleSmsNotificaties
    GeenLegeSmsVerstuurd
    IederSmsNietMeerDan
    Notificaties
    TrainingsAfgelast
    AfgelastingenOpgeslagen
    LosseAfgelastingToegevoegd
    OngeldigeTrainingsTijden
    ZorgAfgelastingNietOverlapt
    DoorvoerenBijWedstrijden
    AlgemeneRedeAfgelasting
    Opslaan
    VinkEenAfgelasting
    WedstrijdFormat
    VerzondenOp
    NietVerzonden
    ''' <summary>
    ''' This member shares the enum's name, so its key is
    ''' "Prinenor.Localization.Afgelastingen.Afgelastingen".
    ''' </summary>
    Afgelastingen
    ''' <summary>
    ''' Implicit values continue after the self-named member: Afgelastingen is 87, so KiesTeam is 88
    ''' and RSSTrainingAfgelastMelding 107; inserting a member here shifts these numbers but changes
    ''' no key.
    ''' </summary>
    KiesTeam
    Toevoegen
    Veld
    Bekijk
    EersteTraining
    TrainingX
    AantalSms
    AantalEmail
    AantalPushnotificaties
    TrainingAfgelastingOp
    GeenTrainingenIngesteld
    DoorvoerenBijWedstrijdenTrainingen
    WasAfgelastGaatTochDoor
    WasAfgelastGaatTochDoorDdlOptie
    WedstrijdAfgelastingenOp
    GeenEigenWedstrijdenGevonden
    Tijd
    GeenAfgelastingen
    RSSWedstrijdAfgelastMelding
    RSSTrainingAfgelastMelding
End Enum
