''' <summary>
''' Has four members numbered 0 to 3, and GekozenGroepKrijgtRechten is last at 3.
''' </summary>
Public Enum GroepMenuItemRechten
    CmsRechtenGewijzigdMeldingFormat
    RechtenGroepLabelFormat
    WijzigenBtn
    GekozenGroepKrijgtRechten
End Enum
