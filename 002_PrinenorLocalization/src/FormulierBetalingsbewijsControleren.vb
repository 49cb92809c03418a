''' <summary>
''' Has seven members numbered 0 to 6. After the blank line, GeldigMelding continues at 4.
''' </summary>
Public Enum FormulierBetalingsbewijsControleren
    FormulierIngevuldBetaald
    Code
    OfScanQrCode
    GeenCameraGevondenMelding

    GeldigMelding
    ReedsGebruiktMelding
    OngeldigMelding
End Enum
