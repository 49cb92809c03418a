''' <summary>
''' Declares one Integer enumeration of 14 members valued 0 to 13, in which ToelichtingSpeler is 8.
''' </summary>
Public Enum SpelerTrainingen
    KiesEenTeam
    KiesEenTraining
    TrainingToevoegen
    Trainer
    TrainingAfgelast
    Aanwezig
    Afwezig
    ToelichtingTrainer
    ToelichtingSpeler
    Doelstelling
    Notities
    Aanwezigheid
    Afgelasting
    VerwijderenWaarschuwing
End Enum
