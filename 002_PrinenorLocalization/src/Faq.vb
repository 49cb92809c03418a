''' <summary>
''' The single member GeenVragen equals 0, so an unassigned Faq variable already holds it.
''' </summary>
Public Enum Faq
    GeenVragen
End Enum
