''' <summary>
''' Declares one Integer enumeration of 18 members numbered by position from 0 to 17, with no
''' explicit values, so reordering them renumbers them.
''' </summary>
Public Enum RTE
    AangemaaktMelding
    AanmakenButton
    AanmakenCV
    AanmakenMapLegend
    AanmakenREV
    AanmakenRFV
    AfbBestaatMelding
    AfbGeuploadMelding
    FileBestaatMelding
    FileGeuploadMelding
    FileVerwijderenConfirm
    GeenAfbMelding
    GeenBestandenMelding
    GeenBestandMelding
    MapLegend
    MapVerwijderdMelding
    MapVerwijderenMelding
    UploadenButton
End Enum
