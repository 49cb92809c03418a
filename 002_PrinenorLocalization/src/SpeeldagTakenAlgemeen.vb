''' <summary>
''' Declares one Integer enumeration valued by position, with Thuis at 1 and Uit at 2; its
''' WedstrijdenOp is 3, unlike SpelerOpstelling.WedstrijdenOp at 4.
''' </summary>
Public Enum SpeeldagTakenAlgemeen
    GeenWedstrijdenGevondenVan
    Thuis
    Uit
    WedstrijdenOp
End Enum
