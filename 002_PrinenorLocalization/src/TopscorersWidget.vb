''' <summary>
''' Declares one Integer enumeration of two members, with GeenTopscorers at 0 and AlleTopscorers at
''' 1.
''' </summary>
Public Enum TopscorersWidget
    GeenTopscorers
    AlleTopscorers
End Enum
