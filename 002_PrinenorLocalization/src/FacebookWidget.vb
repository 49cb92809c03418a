''' <summary>
''' FacebookUrlNietIngevuld is 0, the value of any unassigned variable of this type, and
''' AccepteerCookiemelding is 1.
''' </summary>
Public Enum FacebookWidget
    FacebookUrlNietIngevuld
    AccepteerCookiemelding
End Enum
