''' <summary>
''' Has four members numbered 0 to 3, with WijzigenBtn last at 3.
''' </summary>
Public Enum GroepCmsModuleRechten
    GroepHeeftGeenRechten
    RechtenGroep
    RechtenGroepGewijzigd
    WijzigenBtn
End Enum
