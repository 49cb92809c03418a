''' <summary>
''' Declares 28 constants valued 0 to 27 by position, with Meldingen at 0, which is also the default
''' of an unset CmsHome variable.
''' </summary>
Public Enum CmsHome
  Meldingen
  BetalingstermijnOverschredenBerichtHtmlFooter
  BetalingstermijnOverschredenBerichtHtmlHeaderFormat
  BetalingstermijnOverschredenDownloadFactuur
  BetalingstermijnOverschredenNaarBetalen
  BetalingstermijnOverschredenTitel
  BlijfOpDeHoogte
  MeerTonen
  HuidigWachtwoord
  NieuwWachtwoord
  HerhaalNieuwWachtwoord
  MijnProfielAlertEmailadresGeenBoxGeenForwardingMeldingFormat
  MijnProfielAlertHardBounceMeldingFormat
  ''' <summary>
  ''' The six MijnProfielWachtwoord members run consecutively from 13 to 18.
  ''' </summary>
  MijnProfielWachtwoordControleRFV
  MijnProfielWachtwoordCorrectVldtr
  MijnProfielWachtwoordHuidigRFV
  MijnProfielWachtwoordNieuwCompareCV
  MijnProfielWachtwoordNieuwRFV
  MijnProfielWachtwoordWijzigenSubmit
  NotificatieInstellingen
  NotificatiesOntvangen
  PeriodiekeNotificaties
  DirecteNotififcaties
  GeenNotificaties
  GeenRechtenModulesNotificaties
  EmailadresWijzigen
  WachtwoordIsGewijzigd
  ''' <summary>
  ''' NotificatiesOnderstaandeModules is last, at 27; appending after it leaves all earlier values
  ''' intact.
  ''' </summary>
  NotificatiesOnderstaandeModules
End Enum
