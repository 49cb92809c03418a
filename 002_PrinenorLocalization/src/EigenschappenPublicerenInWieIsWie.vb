''' <summary>
''' Its single member, TonenInOverzicht, has the value 0, which is also the value an unassigned
''' variable of this type holds.
''' </summary>
Public Enum EigenschappenPublicerenInWieIsWie
    TonenInOverzicht
End Enum
