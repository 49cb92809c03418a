''' <summary>
''' Declares one Integer enumeration of three members, valued 0 to 2 in declaration order.
''' </summary>
Public Enum Search
    GeenResultaten
    Zoeken
    ZoekmachineNietGeconfig
End Enum
