''' <summary>
''' Its single member, GeenArtikelenGevonden, is 0, the value of an unassigned variable of this
''' type.
''' </summary>
Public Enum Kenniscentrum
    GeenArtikelenGevonden
End Enum
