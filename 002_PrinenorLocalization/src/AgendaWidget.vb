''' <summary>
''' Two agenda-widget text keys: AgendaIsLeeg (0) and AgendaOverzicht (1).
''' </summary>
Public Enum AgendaWidget
    AgendaIsLeeg
    AgendaOverzicht
End Enum
