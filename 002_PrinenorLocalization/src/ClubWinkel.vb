''' <summary>
''' Declares 36 constants numbered implicitly from IetsFoutGegaan = 0 to Postcode = 35, so an
''' unassigned ClubWinkel variable reads as IetsFoutGegaan, and new members must be appended after
''' Postcode to keep existing values unchanged.
''' </summary>
Public Enum ClubWinkel
  IetsFoutGegaan
  LedenClubSponsoren
  OntvangenExtraInkomsten
  AutomatischOpWebsiteApp
  SparenVoorVereniging
  HetEnigeVerschil
  HetIdeeAchterPlatform
  Clubnaam
  Plaatsnaam
  IkGaAkkoord
  ActieverenOnzeClubWinkel
  BedanktAanvragen
  InBehandeling
  Goedgekeurd
  Uitbetaald
  Totaal
  NaarOnzeClubWinkelPortal
  BestelGratisPromotie
  TopGebruiker
  LaatsteAanmeldingen
  LaatsteTwintig
  Bedrag
  Promotiemateriaal
  AdresWaaropClubwinkel
  VulEenClubNaamin
  VulPlaatsnaamIn
  VulEenNaam
  VulEenEmailadres
  OpgegevenEmailadresOngeldig
  AccepteerVoorwaarden
  OnzeClubWinkelActiveren
  VulJeStraatEnHuisnummer
  StraatPlusHuisnummer
  PromotieMateriaalBestellen
  Plaats
  Postcode
End Enum
