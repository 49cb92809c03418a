''' <summary>
''' Declares five constants: Dag = 0, Uur = 1, Min = 2, Sec = 3 and NaarEvenement = 4.
''' </summary>
Public Enum CountdownWidget
  Dag
  Uur
  Min
  Sec
  NaarEvenement
End Enum
