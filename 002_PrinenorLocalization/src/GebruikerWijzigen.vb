''' <summary>
''' Has nineteen members numbered 0 to 18. After the blank line, NieuweBevestigingsmail and
''' NietEerderIngelogd continue at 17 and 18, and WijzigingenOpgeslagen is 16.
''' </summary>
Public Enum GebruikerWijzigen
    BevestigEmailadres
    HuidigEmail
    Emailadres
    EmailCV
    EmailREV
    EmailRFV
    GebruikerRFV
    GebruikersnaamCV
    GebruikerWijzigenMeldingHtml
    InactiefDoorGroep
    LaatsteInlogDatum
    MeldingEmailVerzonden
    MogelijkGebruikersaccount
    RegistratieLinkOpnieuw
    Wijzigen
    WijzigenBtn
    WijzigingenOpgeslagen

    NieuweBevestigingsmail
    NietEerderIngelogd
End Enum
