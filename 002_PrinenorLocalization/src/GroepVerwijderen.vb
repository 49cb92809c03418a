''' <summary>
''' VinkVerwijderen is 0 and SuccesvolVerwijderd is 1, numbered by declaration order.
''' </summary>
Public Enum GroepVerwijderen
    VinkVerwijderen
    SuccesvolVerwijderd
End Enum
