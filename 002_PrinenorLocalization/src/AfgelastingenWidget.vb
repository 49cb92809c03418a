''' <summary>
''' Six text keys, valued 0 to 5, whose names become localization keys under AfgelastingenWidget.
''' </summary>
Public Enum AfgelastingenWidget
    GeenAfgelastingen
    WedstrijdenAfgelast
    WedstrijdAfgelast
    TraingenAfgelast
    TrainingAfgelast
    BekijkAfgelastingen
End Enum
