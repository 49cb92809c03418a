''' <summary>
''' Has twelve members numbered 0 to 11. GekozenGroepKrijgtRechten is 3, which matches its number in
''' GroepMenuItemRechten only because of position.
''' </summary>
Public Enum GroepCompetitieRechten
    GekozenGroep
    GeefGebruikersRechten
    GeenRechten
    GekozenGroepKrijgtRechten

    HierbovenGeselecteerdeTeams
    Presets
    Groep

    RechtenOpgeslagen

    ToernooiStructuur
    ToernooiStructuurEnWedstrijden

    KiesGroep
    KiesEenGroep
End Enum
