''' <summary>
''' Declares 86 constants numbered implicitly by position, from AangevinkteVerwijderen = 0 to
''' WijzigVolgordeBtnTekst = 85.
''' </summary>
Public Enum Configuratie
  AangevinkteVerwijderen
  Algemeen
  AlgemeneSettingsCtrlNaam
  AlleenDiepsteMenuItems
  BtnTwitterInloggenTekst
  ConfirmVerwijderButtonTekst
  ContentZichtbaarVoor
  CookieMeldingTonen
  CookiemeldingAlleenGetoond
  DataverzamelingInschakelen
  FacebookPagina
  GebruiktVoorKopPagina
  GeenItemsGeselecteerdMelding
  GeenItemsVerwijderdMelding
  GeenMenuItemGeselecteerd
  GoogleAnalytics
  GoogleCustomSearch
  GoogleCustomSearchV2TBPlaceholder
  HangenOnder
  HangtOnderMenuItem
  IndienUitgevinkte
  InstagramPagina
  ''' <summary>
  ''' Iedereen, IngelogdeBezoekers and the two IngelogdeBezoekersGekoppeld members are consecutive
  ''' at 22 to 25, so their relative order decides which one compares lower.
  ''' </summary>
  Iedereen
  IngelogdeBezoekers
  IngelogdeBezoekersGekoppeldLidRelatie
  IngelogdeBezoekersGekoppeldLid
  ItemsVerwijderdMelding
  KiesHetMenuItem
  KiesMenuItemOmTeWijzigen
  KiesParentMelding
  KoppelingTwitterNietGelukt
  LinkedinPagina
  MenuItemAangemaakt
  MenuItemAangemaaktBekijkenFormat
  MenuItemAanmakenBtn
  MenuItemAanmakenNaamRFV
  MenuItemActiefGewijzigdMelding
  MenuItemActiefLabel
  MenuItemGewijzigdMelding
  MenuItemVerwijderenMeldingHtml
  MenuItemVolgordeWijzigenMelding
  MenuItemWijzigenNaamRFV
  MenuItemWijzigenUrlNaamREV
  MetaDescription
  ''' <summary>
  ''' MetaKeyword (44) and MetaKeywords (45) are distinct members that differ only by the trailing
  ''' s.
  ''' </summary>
  MetaKeyword
  MetaKeywords
  MogelijkheidDelenPagina
  NaamZoalsInHetMenu
  NaamZoalsInUrl
  NaamZoalsInUrlToegestaan
  NietAlleItemsVerwijderdMelding
  OptieDataVerzamelen
  OpenMenuItem
  Pagina
  PaginaActief
  PaginaActiefLabel
  PaginaTitel
  SecretKey
  SiteKey
  SocialMedia
  SocialMediaFacebookTBPlaceholder
  SocialMediaInstagramTbPlaceholder
  SocialMediaLinkedInTbPlaceholder
  SocialMediaTwitterTBPlaceholder
  SocialMediaYoutubeTBPlaceholder
  StandaardMetaAfbeelding
  Taal
  TestBetaling
  TestBetalingSuccesvolMelding
  TestBetalingMisluktMelding
  TestBetalingLabel
  TonenInMenu
  Twitter
  TwitterIsCorrectIngesteld
  TwitterPagina
  TypePagina
  UrlTitel
  VerwijderButtonTekst
  VinkMenuItemsVerwijderen
  WebsiteTitel
  WijzigBtn
  YoutubeKanaal
  ZoekmachineId
  ''' <summary>
  ''' Visual Basic identifiers are case-insensitive, so inloggenBijTwitter already occupies the name
  ''' InloggenBijTwitter, and adding that spelling would be a duplicate declaration; its value is
  ''' 83.
  ''' </summary>
  inloggenBijTwitter
  WebsitetitelTBPlaceholder
  WijzigVolgordeBtnTekst
End Enum
