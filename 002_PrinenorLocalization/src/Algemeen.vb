''' <summary>
''' Holds 111 shared text keys, valued 0 to 110, for words reused across screens such as dates,
''' addresses, buttons and yes/no answers.
''' </summary>
Public Enum Algemeen
    Aantal
    Anoniem
    Annuleren
    Beker
    Bericht
    Bladeren
    Categorie
    Categorieën
    CmsGebruikerWachtwoordREV
    Dag
    Datum
    Download
    BetaalValuta
    Email
    EmailAdres
    Jaar
    KiesDdlStandaard
    Laden
    Maand
    Minuten
    Naam
    ''' <summary>
    ''' Of is a Visual Basic keyword, so the brackets only escape it; Enum.GetNames still reports
    ''' Of, giving a key ending in Algemeen.Of, and its value is 21.
    ''' </summary>
    [Of]
    Opmerkingen
    Reactie
    Registreren
    Seizoen
    Senioren
    Sluiten
    SorteerOp
    Stem
    Straat
    SuccesUitlog
    Actief
    MultiFactorActief
    Team
    Telefoonnummer
    Titel
    Totaal
    Trainers
    Training
    Trainingen
    Type
    Uit
    UitEnThuis
    Uitbetaald
    Uitclub
    Uitloggen
    Veld
    VeldEnZaal
    Verwijder
    Vraag
    VulEmailadresIn
    VulGeldigEmailIn
    WaaromRegistreren
    Wachtwoord
    Adres
    Postcode
    Plaats
    Telefoon
    Huisnummer
    Provincie
    Telefoonnr
    Toevoegen
    Wijzigen
    Verwijderen
    Land
    Tijd
    Thuis
    Terug
    Speler
    Van
    Tot
    Gebruiker
    WijzigingenOpslaan
    WijzigingenOpgeslagen
    Competitie
    Voornaam
    Achternaam
    Club
    Gegevens
    Taal
    Prijs
    Teams
    Inloggen
    Wedstrijden
    Persoon
    Personen
    Heren
    Vrouwen
    Jeugd
    Overig
    Delen
    Opslaan
    Kies
    Wijzig
    Verwijderd
    MailadresHardbounceValidator
    ''' <summary>
    ''' Ja and Nee also exist in ClubLedenbeheer; the enum name in each key keeps the texts
    ''' separate.
    ''' </summary>
    Ja
    Nee
    IE11User
    PasswordVanDocument
    Leeftijd
    Verder
    Anders
    ServiceStatusUp
    ServiceStatusDown
    ServiceStatusOnderhoud
    Vanaf
    Label
    UurLbl
    VolledigeNaam
End Enum
