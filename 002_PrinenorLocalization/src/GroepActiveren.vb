''' <summary>
''' VinkCheckbox is 0, the value of an unassigned variable, and ActiefInactiefGezet is 1.
''' </summary>
Public Enum GroepActiveren
    VinkCheckbox
    ActiefInactiefGezet
End Enum
