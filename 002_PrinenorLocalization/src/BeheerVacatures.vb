''' <summary>
''' Twelve vacancy-management text keys, valued 0 to 11, each named into a key under
''' BeheerVacatures.
''' </summary>
Public Enum BeheerVacatures
    VacatureToevoegen
    ActieveVacatures
    DatumToegevoegd
    InactieveVacatures
    Details
    VacatureType
    FunctieOmschrijving
    VacatureIsInactief
    Opgeslagen
    VacatureIsOpgeslagen
    Titel
    Beschrijving
End Enum
