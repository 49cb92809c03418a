''' <summary>
''' Declares 38 constants valued 0 to 37 in declaration order, with Afdeling at 0.
''' </summary>
Public Enum Contact
  Afdeling
  BedanktVoorVraag
  ClubtafelBeschrijving
  ClubtvKantine
  Website
  Door
  EmailOngeldig
  KiesEenafdeling
  Korfbalwebsite
  ProductVoorVoetbalverenigingen
  Spelervolgsysteem
  StelVraag
  SydeLor
  Vereniging
  VulNaamIn
  VulUwVraagIn
  VoetbalsiteVoorUwVereniging
  Vraag
  NietOpgegeven
  PakketAltImgVa
  PakketAltImgKerkwebsite
  PakketAltImgVelnelix
  AanmakenBtn
  AfdelingAanmakenBtn
  AfdelingGewijzigdMelding
  Afdelingsnaam
  AfdelingToegevoegdMelding
  AfdelingVerwijderenConfirm
  AfdelingVerwijderdMelding
  AfdelingVerwijderenTitle
  AfdelingWijzigenTitle
  ''' <summary>
  ''' Emailadres, EmailAdresREV and EmailadresRFV are three separate members, 31 to 33; differing
  ''' capitals alone would not make new names distinct.
  ''' </summary>
  Emailadres
  EmailAdresREV
  EmailadresRFV
  GeenAfdelingenMelding
  TaalGevraagdMelding
  TerugHL
  WijzigAfdelingBtnTekst
End Enum
