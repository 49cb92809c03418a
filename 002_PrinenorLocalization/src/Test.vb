''' <summary>
''' Declares one Integer enumeration whose values come only from position: Een is 0, Geen is 1 and
''' TestTekst is 2.
''' </summary>
Public Enum Test
    Een
    Geen
    TestTekst
End Enum
