''' <summary>
''' Declares two Integer enumerations with no explicit values, so every member's number is its
''' position from 0; inserting or reordering members renumbers every member after that point.
''' </summary>
Public Enum ReCaptcha
    VinkAanGeenRobot
    VulIn
End Enum

''' <summary>
''' Runs from 0 to 22; for example GegevensVerwerken is 3 and MeldJeAanVoorVrijwilligerswerk is 22.
''' </summary>
Public Enum Registreren
    EmailKoppelMailUitgestuurdFormat
    GeefEenWachtwoordOp
    GeefJeEmailadresOp
    GegevensVerwerken
    Gezinssamenstelling
    RegistratieAfgerondMelding
    GoedkeuringVereisdMelding
    VerificatieLinkVerlopenMelding
    WieBenJij
    WieBenJijDisclaimerHtml
    BevestigJeMailadresMelding
    WizardItemEmailStapTitel
    WizardItemWachtwoordStapTitel
    WizardItemWieBenJijStapTitel
    WizardItemGezinssamenstellingStapTitel
    GeenPersoonKoppelen
    Gezin
    DoorgevenAfwezigheidWedstrijdenTrainingen
    InzienOpstelling
    PersoonlijkeNotificaties
    ReageerOpNieuwsEnVerslagen
    DiscusieerOpForum
    MeldJeAanVoorVrijwilligerswerk
End Enum
