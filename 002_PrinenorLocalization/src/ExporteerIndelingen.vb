''' <summary>
''' Has eighteen members numbered 0 to 17 by position. Aanvang is 0, AanvangAfkorting is 15 and
''' Vertrek is 17, so only appending keeps the earlier values.
''' </summary>
Public Enum ExporteerIndelingen
    Aanvang
    DatumVanaf
    DatumTotEnMet
    DownloadCsv
    BeschikbareWedstrijdkolommen
    ThuisKleedkamer
    ThuisUit
    VeldZaal
    UitKleedkamer
    JeugdSenioren
    JeugdEnSenioren
    SorteerOp
    Score
    KolommenExporteren
    Afdrukvoorbeeld
    AanvangAfkorting
    KleedkamerAfkorting
    Vertrek
End Enum
