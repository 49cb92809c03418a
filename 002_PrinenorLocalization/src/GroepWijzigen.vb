''' <summary>
''' Has six members numbered 0 to 5, from GroepGewijzigdMelding to WijzigenBtn.
''' </summary>
Public Enum GroepWijzigen
    GroepGewijzigdMelding
    GroepTBRFV
    GroepWijzigenTBCV
    NieuweNaam
    OudeNaam
    WijzigenBtn
End Enum
