''' <summary>
''' Declares 60 constants numbered implicitly by position, from MaximaleAfmetingen = 0 to
''' GeenUitzending = 59.
''' </summary>
Public Enum ClubTV
  MaximaleAfmetingen
  PerPagina
  KiesAfbeeldingen
  BekijkMaximaleAfmetingen
  SelecteerAfbeeldingen
  Aanpassen
  NieuweSlideshow
  NieuwScherm
  SlideshowSuccesvolOpgeslagen
  Slides
  Lichtkrant
  Animaties
  BeschikbareSlides
  Laden
  SlidesInSlideshow
  BekijkInNieuweVenster
  Snelheid
  ''' <summary>
  ''' Langzaam, Normaal and Snel take the consecutive values 17, 18 and 19, so inserting any member
  ''' above them shifts all three.
  ''' </summary>
  Langzaam
  Normaal
  Snel
  AantalRotaties
  DezeTijdKiezen
  HetAantalRotaties
  NaDeRotatie
  SecondenVerbergen
  TeTonenItems
  Nieuws
  Categorie
  Aantal
  BerichtenTonen
  Uitslagen
  ToonUitslagen
  SleepNieuweSlide
  Verslagen
  ToonVerslagen
  Dagen
  ZelfRegelsOpgeven
  ZetElkStukjeTekst
  RssFeed
  GeefEenRssFeed
  NunlAlgemeen
  NunlSport
  KrachtigeMediaplayer
  SlideAnimatie
  OverigeAnimaties
  SubtieleAnimaties
  Klok
  ToonDigitaleKlok
  ZonderHeader
  MetHeader
  Bekijken
  GereserveerdVoorHeader
  KiesDeGewensteOrientatie
  OrientatieHorizontaalInleiding
  OrientatieVerticaalInleiding
  Horizontaal
  Verticaal
  Televisie
  Mediaplayer
  GeenUitzending
End Enum
