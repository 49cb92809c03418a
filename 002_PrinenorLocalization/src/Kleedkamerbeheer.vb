''' <summary>
''' KleedkamerVerwijderenConfirm is 0 and MenuWijzigingGegevensNogNietOpgeslagenConfirm is 1.
''' </summary>
Public Enum Kleedkamerbeheer
    KleedkamerVerwijderenConfirm
    MenuWijzigingGegevensNogNietOpgeslagenConfirm
End Enum
