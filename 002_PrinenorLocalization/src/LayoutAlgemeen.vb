''' <summary>
''' GeenInstellingenGevonden is 0, the value of an unassigned variable, and
''' AlgemeneInstellingenOpgeslagen is 1.
''' </summary>
Public Enum LayoutAlgemeen
    GeenInstellingenGevonden
    AlgemeneInstellingenOpgeslagen
End Enum
