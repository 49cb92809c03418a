''' <summary>
''' Declares one Integer enumeration of four members, valued 0 to 3 in declaration order.
''' </summary>
Public Enum SpelerInstellingen
    LetOp
    EigenschappenVerwijderd
    TemplatesVerwijderd
    Template
End Enum
