''' <summary>
''' GeenWedstrijdVerslag is 0, the value of an unassigned variable, and LeesMeer is 1.
''' </summary>
Public Enum LaatsteWedstrijdVerlagWidget
    GeenWedstrijdVerslag
    LeesMeer
End Enum
