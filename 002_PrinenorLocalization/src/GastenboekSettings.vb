''' <summary>
''' Has four members numbered 0 to 3. SettingsNaam is last at 3, whereas it is 1 in
''' FormulierSettings.
''' </summary>
Public Enum GastenboekSettings
    GastenboekBerichtInstellingen
    RegistratieVerplicht
    EmailadresGebruikerZichtbaar
    SettingsNaam
End Enum
