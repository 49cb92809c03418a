''' <summary>
''' Declares one Integer enumeration of 17 members valued 0 to 16 by position; OverMaanden (7) comes
''' before OverMaand (8), while OverWeken (9) comes before OverWeek (10).
''' </summary>
Public Enum Tools
    Eergisteren
    Gisteren
    Vandaag
    Morgen
    Overmorgen
    OverDagen
    OverJaar
    OverMaanden
    OverMaand
    OverWeken
    OverWeek
    DagenGeleden
    WeekGeleden
    WekenGeleden
    MaandGeleden
    MaandenGeleden
    JaarGeleden
End Enum
