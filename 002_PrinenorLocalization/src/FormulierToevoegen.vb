''' <summary>
''' GeenMenuItemsGevondenModule is 0 and FormulierSuccesvolAangemaakt is 1, so an unassigned
''' variable holds the first.
''' </summary>
Public Enum FormulierToevoegen
    GeenMenuItemsGevondenModule
    FormulierSuccesvolAangemaakt
End Enum
