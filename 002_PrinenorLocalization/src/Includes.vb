''' <summary>
''' Has twenty-two members valued 0 to 21. The seven Filter members, NaamFilter through
''' FunctiesFilter, form the contiguous run 15 to 21, so appending after FunctiesFilter leaves every
''' current value unchanged.
''' </summary>
Public Enum Includes
    AanHetLaden
    AfbeeldingBijsnijden
    ConfirmWijzigingenWordenNietOpgeslagen
    EenMeerPlaceholdersNietGebruikt
    GeefMailadresOp
    MaakSelectie
    PagingVan
    PersoonNietgevonden
    SleepSchaalAfbeelding
    OpslaanZonderBijsnijden
    TestberichtVerzenden
    TestmailVerzonden
    VerzendTestmail
    Vorige
    WijzigingenDoorgevoerd
    NaamFilter
    GeboortedatumFilter
    TelefoonFilter
    MailadresFilter
    SoortPersoonFilter
    TeamsFilter
    FunctiesFilter
End Enum
