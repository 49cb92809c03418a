''' <summary>
''' Declares a one-member Integer enumeration; ElfVoetbal is 0, which is also the default of any
''' unassigned RssWidget variable.
''' </summary>
Public Enum RssWidget
    ElfVoetbal
End Enum
