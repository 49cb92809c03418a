''' <summary>
''' Has seven members numbered 0 to 6, with Parent last at 6.
''' </summary>
Public Enum GroepAanmaken
    AanmakenBtn
    Groep
    SelecteerOnderdelen
    GroepAangemaaktMelding
    GroepTBCV
    GroepTBRFV
    Parent
End Enum
