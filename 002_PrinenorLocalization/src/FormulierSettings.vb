''' <summary>
''' Has five members numbered 0 to 4. The member Formulier (0) is written
''' FormulierSettings.Formulier and is not the Formulier enum.
''' </summary>
Public Enum FormulierSettings
    Formulier
    SettingsNaam
    SisowMerchantId
    SisowMerchantKey
    AangebodenBetaalmethodes
End Enum
