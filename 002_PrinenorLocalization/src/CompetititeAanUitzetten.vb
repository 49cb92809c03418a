''' <summary>
''' Declares one constant, LijstCompetitiesBijgewerkt, with the implicit value 0.
''' </summary>
Public Enum CompetititeAanUitzetten
  LijstCompetitiesBijgewerkt
End Enum
