''' <summary>
''' Six dressing-room text keys, valued 0 to 5.
''' </summary>
Public Enum ClubKleedkamer
    Hernoemen
    KleedkamerNietDezelfdeNaam
    KleedkamerDeelNietDezelfdeNaam
    ToeTeVoegenKleedkamerDeel
    ZorgNogGeenKleedkamer
    ZorgNogGeenKleedkamerDeel
End Enum
