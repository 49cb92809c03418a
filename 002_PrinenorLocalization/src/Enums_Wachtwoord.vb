Option Strict On
Option Explicit On

''' <summary>
''' No member has an explicit value, so each gets an Integer in declaration order starting at 0
''' (VulNieuweWachtwoordIn is 0, MailVerzondenAlert is 11). Inserting or moving a member shifts the
''' value of every member after it.
''' </summary>
Public Enum Wachtwoord
	VulNieuweWachtwoordIn
	''' <summary>
	''' This member has the same name as its enum, so code outside the enum writes it as
	''' Wachtwoord.Wachtwoord.
	''' </summary>
	Wachtwoord
	HerhaalWachtwoord
	WachtwoordOpslaan
	WachtwoordInstellenMelding
	WachtwoordRegex
	WachtwoordCustomValidator
	WachtwoordVergetenAlert
	RequiredFieldValEmail
	''' <summary>
	''' Emailadres here is 9, while WebshopSettings.Emailadres is 21. They are separate types, and
	''' under Option Strict comparing them needs an explicit conversion.
	''' </summary>
	Emailadres
	BtnWachtwoordResetten
	MailVerzondenAlert
End Enum

''' <summary>
''' Values follow this order, not the alphabet: BezorgStraat is 12 and BesteBeheer is 13. Adding new
''' members only at the end keeps the existing numbers unchanged.
''' </summary>
Public Enum Webshop
	AantalGewijzigd
	Afrekenen
	BTW
	BekijkWinkelmandje
	Bestellen
	BestellingPlaatsen
	BezorgHuisnummer
	BezorgHuisnummerNietOpgegeven
	BezorgPlaats
	BezorgPlaatsNietOpgegeven
	BezorgPostcode
	BezorgPostcodeNietOpgegeven
	BezorgStraat
	BesteBeheer
	BezorgStraatNietOpgegeven
	EmailVerplicht
	FactuuradresIsBezorgadres
	HartelijkDankVoorBestelling
	HoeWiltUBetalen
	HartelijkDankVoorUwBestelling
	HoeWiltUVerzenden
	HuisnummerVerplicht
	KiesEenBetaalmethode
	KiesEenVerzendMethode
	Huisnummer
	KiesUwBank
	MetVriendelijkeGroet
	NaamVerplicht
	NogGeenProductenInMand
	PlaatsVerplicht
	PostcodeVerplicht
	Plaats
	Postcode
	PrijsPerstuk
	Product
	Productnaam
	StraatVerplicht
	TelefoonNummerVerplicht
	Status
	Straat
	TelefoonNr
	Uitverkocht
	Uwgegevens
	VerderWinkelen
	VerwijderenItemId
	''' <summary>
	''' Webshop.Volgende is 45, while WedstrijdgegevensImport.Volgende is 10, so the enum name must
	''' be written whenever both enums are in scope.
	''' </summary>
	Volgende
	WinkelMandBijwerken
	WebshopBestelnr
	WebWinkelBestelling
	Gegevens
	Verzenden
	Betalen
	Afronden
End Enum

Public Enum WebshopSettings
	''' <summary>
	''' This member is written WebshopSettings.Webshop and is a value, not the Webshop enum type
	''' declared above.
	''' </summary>
	Webshop
	NotificatieEmailadres
	AlsBestellingisGeplaatst
	Afhalen
	BanContactMistercash
	BetalingBijAfhalen
	SisowMerchantId
	SisowMerchantKey
	AangebodenVerzendMethodes
	AangebodenBetaalmethodes
	Verzendkosten
	BtwPercentage
	BegeleidendSchrijven
	TekstGebruiktMail
	Ideal
	Opsturen
	Vooruitbetaling
	WebshopVulGeldigeMail
	WebshopSelecteerBetaalmethode
	MerchantId
	MerchantKey
	Emailadres
End Enum

Public Enum WebsiteGebruiker
	MoetIngelogdZijn
	WachtAanmeldingGoedgekeurd
	EmailGewijzigd
	LinkVerlopen
	LinkWerktNiet
	WaaromRegistrerenTekst
End Enum

Public Enum WebsiteGebruikerInloggenWidget
	WachtwoordVergeten
	Welkom
	Registreren
End Enum

Public Enum WedstrijdgegevensImport
	UploadCsvBestand
	CsvBestandKenniscentrum
	Scheidsrechters
	ImporteerScheidsrechters
	Kleedkamers
	ImporteerKleedkamers
	Velden
	ImporteerVelden
	KleedkamersNietBekend
	VeldenNietBekend
	Volgende
	OngeldigeDatums
	GevondenDatum
	BestandNietGoedGelezen
	BestandMinimaalDrie
	BestandDubbeleKolommen
	ImportSessieVerlopen
	BestandMistKolommen
	ImporteerWedstrijdGegevens
	WijzigingenZijnDoorgevoerd
	WijzigingenSuccesvolGeïmporteerd
	UploadCsv
	SelecteerTeWijzigen
	BekijkResultaat
End Enum

''' <summary>
''' A new WedstrijdverslagOverzichtWidget variable defaults to 0, which is GeenWedstrijdverslagen,
''' so an unset value reads as that member.
''' </summary>
Public Enum WedstrijdverslagOverzichtWidget
	GeenWedstrijdverslagen
	AlleVerslagen
End Enum

Public Enum WidgetAlgemeen
	WidgetDropdownKies
	WidgetNietToevoegen
	WidgetToevoegenDoorBezoeker
	WidgetNietUitzetten
	WidgetVastgezet
	WidgetNietVastgezet
	Widget
	WidgetInstellingen
	OokTonenOp
	KolomsVariant
	Sluiten
	SelecteerSponsorAfbeelding
	Selecteer
	Geselecteerd
	SessieIsVerlopen
	Slideshow
	Fade
	GeenSponsorAfbeeldingBeschikbaar
	Kolom
	KolomMeervoud
End Enum

Public Enum WidgetAttributes
	KiesTeam
	WijzigTeam
	WedstrijdenTonen
	TrainingenTonen
	Zoekopdracht
	MeestGebruikte
	SelecteerAgendaCategorie
	Agenda
	LinkNaarPagina
	EvenementDatum
	KorteTekst
	HoeveelOvergeslagen
	SelecteerNieuwsCategorie
	NaHoeveelSeconden
	GeefTitelRssFeed
	GeefLinkWebsite
	GeefRssUrl
	YoutubeChannelId
	YoutubeChannelIdUrl
	VideoId
	VideoIdVindenUrl
	Tekst
	AantalNieuwsitemsTonen
	SelecteerSponsorAfbeeldingen
	SelecteerSponsorAnimatie
	HoeveelNieuwsberichten
End Enum

Public Enum WidgetJs
	Kies
	Instellen
	InfobalkWijzigen
	InfoblokkenToevoegen
	Widgets
	WidgetsMeermaalsToegevoegd
	Ok
	Zoek
End Enum

Public Enum WijzigStramienafbeelding
	IdealeFormaat
	OndersteundeTypes
	PuntAfbeeldingVerwijderen
	GeenAfbeeldingGeselecteerd
	Uploaden
	AfbUploadenLabel
	AllePaginas
	BestandsformaatGekozenBestand
	VerwijderStramienConfirmMelding
	FileUploadErrorMessage
	CvFileUploadErrorMessage
	UploadBtnText
	Verwijderen
End Enum

Public Enum YoutubeKanaalWidget
	GeenYoutubeKanaal
	MeerVideos
End Enum

''' <summary>
''' This enum has one member, so GeenYoutubeVideo is 0, the same as the default of any uninitialised
''' YoutubeVideoWidget variable.
''' </summary>
Public Enum YoutubeVideoWidget
	GeenYoutubeVideo
End Enum
