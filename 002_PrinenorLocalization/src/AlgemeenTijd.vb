''' <summary>
''' Month, weekday and short month names; Januari is 0 and December 11, Zondag is 12, and the days
''' follow Sunday-first order.
''' </summary>
Public Enum AlgemeenTijd
    Januari
    Februari
    Maart
    April
    Mei
    Juni
    Juli
    Augustus
    September
    Oktober
    November
    December
    Zondag
    Maandag
    Dinsdag
    Woensdag
    Donderdag
    Vrijdag
    Zaterdag
    JanuariAfk
    FebruariAfk
    MaartAfk
    AprilAfk
    MeiAfk
    JuniAfk
    JuliAfk
    AugustusAfk
    SeptemberAfk
    OktoberAfk
    NovemberAfk
    DecemberAfk
    Maand
    Week
    Dag
End Enum
