''' <summary>
''' Declares 28 constants valued 0 to 27 in order, from TitelLaatsteBericht to VulUwReactie; moving
''' a member changes the value of every member after it.
''' </summary>
Public Enum CmsForum
  TitelLaatsteBericht
  Bevestigen
  ConfirmVerwijderen
  Forum
  GeefEenTitelOp
  Posts
  PlaatsEenReactie
  KiesEenCategorie
  MetDeGeselecteerdeCategorie
  GeefNaamCategorie
  GeefNieuweNaamCategorie
  GeenCategorieGekozen
  GeenTopicsgekozen
  TerugCategorieOverzicht
  TitelGestart
  TopicAanmaken
  Bekeken
  LaatsteBericht
  MaakEersteBericht
  NaamWijzigen
  NieuwTopicStarten
  RechtenOpslaan
  SubcategorieAanmaken
  Titel
  Bericht
  ForumDiscussie
  Rechten
  VulUwReactie
End Enum
