''' <summary>
''' Declares one Integer enumeration of four members, valued 0 to 3 by position.
''' </summary>
Public Enum TekstpaginaWijzigen
    LinkenNaarMenuitem
    BewaarButton
    Bewerken
    KiesTekstpaginaMenuItemMelding
End Enum
