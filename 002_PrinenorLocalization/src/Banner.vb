''' <summary>
''' Text keys for banners, sponsors and their images, 87 members valued 0 to 86; GetEnumValues turns
''' each name into a key under Banner.
''' </summary>
Public Enum Banner
    AfbeeldingGeschaaldBreedte
    AfbeeldingGeschaaldHoogte
    AfbeeldingWeggeschrevenFormaat
    ''' <summary>
    ''' This member shares the enum's name, so its key is "Prinenor.Localization.Banner.Banner".
    ''' </summary>
    Banner
    ''' <summary>
    ''' After the self-named Banner member at value 3, values run on from 4 here to
    ''' ArchiveerDezeSponsor at 86.
    ''' </summary>
    BannerBijSponsor
    Bedrijfsnaam
    BeeldmateriaalUploaden
    Bladwijzer
    DezeBannerGebruiken
    GeenBannersGevonden
    GeenSkinBannerTypesMelding
    GeuploadBeeldmateriaal
    KiesPaginaBannerTonen
    NieuweSponsor
    NogGeenSponsorsToegevoegd
    PlaatsOpWebsite
    SelecteerBannerType
    SponsorAfbeeldingGeupload
    SponsorAfbeeldingVerwijderd
    SponsorToegevoegd
    SponsorVerwijderd
    SponsornaamAangepast
    UrlAfbeeldingGewijzigd
    VerwijzenNaar
    Verwijzing
    WanneerDezeOptie
    ''' <summary>
    ''' Wijzig and WijzigenBtn are separate keys, as are BtnUploaden and UploadBtn.
    ''' </summary>
    Wijzig
    Zichtbaarheid
    NaarGegevens
    TabbladSponsorgegevens
    TabbladBeeldbank
    Url
    UrlRFV
    UrlTBREV
    UrlWijzigenRFV
    UrlWijzigenTBREV
    UrlWijzigenBtn
    CvFileUploadGeenFile
    CvFileUploadFoutFormat
    BladwijzerCV
    BtnOpslaan
    HuidigeBanner
    BtnUploaden
    ConfirmVerwijderenClientClick
    BannerVerwijderd
    SkinBannerBreedteHoogte
    SkinBannerBreedteHoogteVrij
    AllePaginas
    ''' <summary>
    ''' Keys keep the declared casing, so alleCB yields a key ending in Banner.alleCB; Visual Basic
    ''' names ignore case, so a member AlleCB could not be added beside it.
    ''' </summary>
    alleCB
    BannerGeuploadmelding
    BannerGewijzigdMelding
    BannerPaginaWijzigenMelding
    BannersLabel
    BannerTeBreedMelding
    BannerTeHoogMelding
    BannerUrlLabel
    BannerVerwijderdMelding
    BannerVerwijderenBtn
    BannerVerwijderenBtnConfirm
    BannerWijzigenBtn
    GebruikVolgordeCB
    geenBannerGeselecteerd
    GeenBannersMelding
    GeenFixedBannersMelding
    geenMenuItemNaam
    geenMenuItems
    KiesBannerMelding
    kiesMenuItemsLabel
    KiesPaginaLabel
    KiesPaginaMelding
    KiesVerwijderBannerMelding
    Omhoog
    Omlaag
    Pagina
    SelecteerBannerMelding
    SelecteerPaginasMelding
    ''' <summary>
    ''' taal differs from Algemeen.Taal only by enum name and casing, and each gets its own key.
    ''' </summary>
    taal
    TypeUploadOngeldigMelding
    UploadBtn
    VolgendeBtn
    VolgordeGewijzigdMelding
    WijzigenBtn
    UploadMetVolgendeExtenties
    UitArchiefHalen
    BekijkArchief
    TerugNaarActieveSponsors
    ArchiveerDezeSponsor
End Enum
