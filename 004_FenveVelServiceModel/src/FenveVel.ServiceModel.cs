/*
 * ServiceStack request and response DTOs that a client app and a server share as one contract.
 * Each request class names its result type through IReturn<T>, so a typed ServiceStack client can
 * send it and deserialize the reply without naming the response type. Most requests also implement
 * IKlantAfkorting, so shared code can read or set KlantAfkorting on any of them without knowing
 * the concrete class. Response classes nest the plain data classes and enums further down.
 * Property names and enum members are the serialized contract, so renaming one changes what goes
 * over the wire.
 */
using System.Runtime.Serialization;
using ServiceStack;
using System;
using System.Collections.Generic;
namespace FenveVel.ServiceModel
{
    public partial class Accommodaties
        : IKlantAfkorting, IReturn<AccommodatiesResponse>
    {
        /// <summary>
        /// KlantAfkorting and Id are both strings here. An Id that is not set stays null.
        /// </summary>
        public virtual string KlantAfkorting { get; set; }
        public virtual string Id { get; set; }
    }

    public partial class AccommodatiesResponse
    {
        /// <summary>
        /// AppAccommodatie is shared with WedstrijdenResponse, so a change to it affects both
        /// replies.
        /// </summary>
        public virtual AppAccommodatie Accommodatie { get; set; }
    }

    public partial class Afgelastingen
        : IKlantAfkorting, IReturn<IEnumerable<AfgelastingenResponse>>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// TeamId is nullable, so a request can leave the team out entirely instead of sending 0.
        /// </summary>
        public virtual int? TeamId { get; set; }
    }

    public partial class AfgelastingenResponse
    {
        public virtual DateTime Datum { get; set; }
        /// <summary>
        /// Type and Status are enums with no explicit numbers, so an unset Type is Training and an
        /// unset Status is Herkeuring, the first member of each.
        /// </summary>
        public virtual AfgelastingenResponseTypeEnum Type { get; set; }
        public virtual string Tekst { get; set; }
        public virtual string Reden { get; set; }
        public virtual AfgelastingenResponseStatusEnum Status { get; set; }
    }

    public partial class AppGebruikerFeed
        : IKlantAfkorting, IReturn<AppGebruikerFeedResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class AppGebruikerFeedResponse
    {
        public virtual List<AppGebruikerFeedItem> Items { get; set; }
    }

    public partial class AppGebruikerFeedItem
    {
        public virtual string Titel { get; set; }
        public virtual string Bericht { get; set; }
        public virtual DateTime Datum { get; set; }
        /// <summary>
        /// Categorie is a Flags enum, so it can hold one bit or a combination of bits.
        /// </summary>
        public virtual AppGebruikerNotificatieCategorie Categorie { get; set; }
        public virtual TeOpenenPage TeOpenenPage { get; set; }
    }

    public partial class TeOpenenPage
    {
        /// <summary>
        /// PageType and Args describe a page to open as a name plus string arguments;
        /// RedirectResponse carries the same pair as AppPageType and AppPageTypeArgs.
        /// </summary>
        public virtual string PageType { get; set; }
        public virtual Dictionary<string, string> Args { get; set; }
    }

    public partial class PutAppGebruikers
        : AppGebruiker, IKlantAfkorting, IReturn<AppGebruikersResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class GetAppGebruikers
        : AppGebruiker, IKlantAfkorting, IReturn<AppGebruikersResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class PostAppGebruikers
        : AppGebruiker, IKlantAfkorting, IReturn<AppGebruikersResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class AppGebruikersResponse
    {
        public virtual AppGebruiker AppGebruiker { get; set; }
    }

    public partial class AppGebruiker
    {
        public virtual string AppGebruikerHash { get; set; }
        public virtual string OneSignalPushToken { get; set; }
        public virtual string NativePushToken { get; set; }
        public virtual string DeviceModel { get; set; }
        /// <summary>
        /// The initializer gives each newly constructed instance an empty array instead of null. A
        /// value assigned later, including one set during deserialization, replaces it.
        /// </summary>
        public virtual int[] FavorieteTeams { get; set; } = Array.Empty<int>();
        /// <summary>
        /// WebsiteGebruiker is a nested object that can be null when no such user is attached.
        /// </summary>
        public virtual WebsiteGebruiker WebsiteGebruiker { get; set; }
        /// <summary>
        /// This property holds a combination of the AppGebruikerNotificatieCategorie Flags bits, such
        /// as 3 for Algemeen plus Afgelastingen. Test membership with HasFlag or a bitwise AND, not
        /// with equality.
        /// </summary>
        public virtual AppGebruikerNotificatieCategorie NotificatieCategorieen { get; set; }
    }

    public partial class WebsiteGebruiker
    {
        public virtual string IdHash { get; set; }
        public virtual string Gebruikersnaam { get; set; }
    }

    public partial class AppleIcons
        : IReturn<byte[]>
    {
        /// <summary>
        /// AppleIcons is the only request here whose reply is raw bytes. ResponseType is nullable
        /// and its members start at 1, so null means no type was sent.
        /// </summary>
        public virtual AppleIconResponseType? ResponseType { get; set; }
    }

    public partial class Banners
        : IKlantAfkorting, IReturn<BannersResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class BannersResponse
    {
        public virtual List<Banner> Banners { get; set; }
    }

    public partial class Banner
    {
        public virtual string AfbeeldingUrl { get; set; }
        public virtual string TargetUrl { get; set; }
        /// <summary>
        /// BannerLocatieEnum members start at 2, so an unset BannerLocatie holds 0, which matches
        /// no named member.
        /// </summary>
        public virtual BannerLocatieEnum BannerLocatie { get; set; }
        public virtual string BannerFormaat { get; set; }
        /// <summary>
        /// A null TeamId separates a banner tied to no team from one tied to a team.
        /// </summary>
        public virtual int? TeamId { get; set; }
    }

    public partial class Competities
        : IKlantAfkorting, IReturn<CompetitiesResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Unlike Afgelastingen, this TeamId is a plain int, so an absent value arrives as 0.
        /// </summary>
        public virtual int TeamId { get; set; }
    }

    public partial class CompetitiesResponse
    {
        public virtual List<Competitie> Competities { get; set; }
    }

    public partial class Competitie
    {
        public virtual int Id { get; set; }
        public virtual string Naam { get; set; }
        public virtual bool IsBeker { get; set; }
    }

    public partial class DeelnemendeClubs
        : IReturn<IEnumerable<DeelnemendeClubsResponse>>
    {
    }

    public partial class DeelnemendeClubsResponse
    {
        public virtual string Afkorting { get; set; }
        public virtual string Naam { get; set; }
    }

    public partial class DoelpuntTypes
        : IKlantAfkorting, IReturn<DoelpuntTypesResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class DoelpuntTypesResponse
    {
        public virtual List<DoelpuntType> Types { get; set; }
    }

    public partial class DoelpuntType
    {
        public virtual string Id { get; set; }
        public virtual string Naam { get; set; }
    }

    public partial class KlantDetails
        : IKlantAfkorting, IReturn<KlantDetailsResponse>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class KlantDetailsResponse
    {
        public virtual string BasisKleur { get; set; }
        public virtual string AccentKleur { get; set; }
        public virtual string Url { get; set; }
        public virtual string LoginUrl { get; set; }
        public virtual string ProfielUrl { get; set; }
        public virtual string OcwUrl { get; set; }
        /// <summary>
        /// An int array of ids. It has no initializer, so it stays null unless it is set.
        /// </summary>
        public virtual int[] EigenClubEnSamenwerkingsverbandIds { get; set; }
        public virtual string ClubNaam { get; set; }
        public virtual string LogoUrl { get; set; }
        public virtual string GoogleAnalyticsTrackingId { get; set; }
        public virtual bool ToonDatumsInNieuwsoverzicht { get; set; }
        /// <summary>
        /// [Obsolete] only causes compiler warnings where the property is used. It stays a public
        /// property and is still serialized with the rest.
        /// </summary>
        [Obsolete("Vervangen door MenuItems. AppOnderdelen is er enkel nog voor oudere versies van de app")]
        public virtual IEnumerable<KlantDetailsOnderdeelEnUrl> AppOnderdelen { get; set; }
        public virtual List<KlantDetailsMenuItem> MenuItems { get; set; }
        /// <summary>
        /// A plain int that defaults to 0 when it is not set.
        /// </summary>
        public virtual int DeprecatedVersienummer { get; set; }
    }

    public partial class KlantDetailsOnderdeelEnUrl
    {
        public virtual AppOnderdeelEnum Onderdeel { get; set; }
        public virtual string Url { get; set; }
    }

    public partial class KlantDetailsMenuItem
    {
        public virtual string Naam { get; set; }
        /// <summary>
        /// Childs holds more KlantDetailsMenuItem objects, so the menu is a tree of any depth, and
        /// each node has its own Url and target data.
        /// </summary>
        public virtual IEnumerable<KlantDetailsMenuItem> Childs { get; set; }
        public virtual string Url { get; set; }
        public virtual string TargetType { get; set; }
        /// <summary>
        /// The target parameters are free-form string pairs, and the contract does not fix their
        /// keys.
        /// </summary>
        public virtual Dictionary<string, string> TargetTypeParameters { get; set; }
    }

    public partial class LiveBlog
        : IKlantAfkorting, IReturn<LiveBlogResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// WedstrijdId names the match whose live blog is asked for. LiveBlog, GetLiveBlogItems,
        /// PostLiveBlogItems and the match replies all share this kind of id.
        /// </summary>
        public virtual int WedstrijdId { get; set; }
    }

    public partial class LiveBlogResponse
    {
        public virtual string Hash { get; set; }
        public virtual bool GebruikerMagBloggen { get; set; }
        public virtual bool GebruikerMagStarten { get; set; }
        public virtual bool IsGestart { get; set; }
        public virtual bool NietPubliceren { get; set; }
    }

    public partial class GetLiveBlogItems
        : IKlantAfkorting, IReturn<LiveBlogItemsResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        public virtual int WedstrijdId { get; set; }
    }

    public partial class LiveBlogItemsResponse
    {
        public virtual List<LiveBlogItem> Items { get; set; }
    }

    public partial class PostLiveBlogItems
        : IKlantAfkorting, IReturn<PostLiveBlogItemsResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        public virtual int WedstrijdId { get; set; }
        public virtual string Tekst { get; set; }
        /// <summary>
        /// Tussenstand is an Uitslag object with two plain ints, so a sent standing always has both
        /// numbers, and either can be 0.
        /// </summary>
        public virtual Uitslag Tussenstand { get; set; }
        public virtual int? Minuut { get; set; }
        /// <summary>
        /// PersoonId and the ExternNaam strings are separate fields, so a post can name a person by
        /// id, by name, or not at all.
        /// </summary>
        public virtual int? PersoonId { get; set; }
        public virtual int? Persoon2Id { get; set; }
        public virtual string PersoonExternNaam { get; set; }
        public virtual string Persoon2ExternNaam { get; set; }
        /// <summary>
        /// KaartType and DoelpuntType are nullable here, so a post can leave them out. On
        /// LiveBlogItem the same enums are not nullable.
        /// </summary>
        public virtual KaartTypeEnum? KaartType { get; set; }
        public virtual DoelpuntTypeEnum? DoelpuntType { get; set; }
        /// <summary>
        /// Nullable bools give three states: true, false and not sent.
        /// </summary>
        public virtual bool? InfoVoorThuisTeam { get; set; }
        public virtual bool? LiveblogAfsluiten { get; set; }
    }

    public partial class PostLiveBlogItemsResponse
    {
    }

    public partial class DeleteLiveBlogItems
        : IKlantAfkorting, IReturn<bool>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Id is the number of one item, the same kind of value as LiveBlogItem.Id. The reply type
        /// is a bare bool.
        /// </summary>
        public virtual int Id { get; set; }
    }

    public partial class Uitslag
    {
        public virtual int ThuisTeam { get; set; }
        public virtual int UitTeam { get; set; }
    }

    public partial class LiveBlogItem
    {
        public virtual int Id { get; set; }
        public virtual DateTime Datum { get; set; }
        public virtual string Bericht { get; set; }
        public virtual string AfbeeldingUrl { get; set; }
        public virtual int? Minuut { get; set; }
        public virtual string Persoon1Naam { get; set; }
        public virtual string Persoon2Naam { get; set; }
        /// <summary>
        /// DoelpuntType cannot be null here, so an item with no goal type holds Onbekend (0).
        /// </summary>
        public virtual DoelpuntTypeEnum DoelpuntType { get; set; }
        /// <summary>
        /// KaartTypeEnum starts at 1, so an item with no card holds 0, which matches no named
        /// member.
        /// </summary>
        public virtual KaartTypeEnum KaartType { get; set; }
        public virtual string CmsGebruikerNaam { get; set; }
        public virtual bool IsEigenBericht { get; set; }
        public virtual LiveBlogItemInputTypeEnum InputType { get; set; }
    }

    public partial class LocalizationData
        : IReturn<LocalizationDataResponse>
    {
    }

    public partial class LocalizationDataResponse
    {
        public virtual string CultureName { get; set; }
        public virtual List<LocalizationSleutelEnWaarde> Strings { get; set; }
        [Obsolete("Wordt niet meer gebruikt, maar voor oude versies nog erin laten, zodat deze niet NULL is")]
        public virtual List<Taal> BeschikbareTalen { get; set; }
        /// <summary>
        /// BeschikbareCultures sits next to the older list. Both are set separately, and nothing in
        /// this contract keeps them in step.
        /// </summary>
        public virtual List<VaCulture> BeschikbareCultures { get; set; }
    }

    public partial class LocalizationSleutelEnWaarde
    {
        public virtual string Sleutel { get; set; }
        public virtual string Waarde { get; set; }
    }

    [Obsolete("Vervangen door VaCulture")]
    public partial class Taal
    {
        /// <summary>
        /// Taal is marked Obsolete as a whole class, so any code that names it gets a compiler
        /// warning, including the BeschikbareTalen property.
        /// </summary>
        public virtual string IsoCode { get; set; }
        public virtual string Naam { get; set; }
    }

    public partial class VaCulture
    {
        /// <summary>
        /// In de gangbare vorm, bijvoorbeeld 'en-GB' of 'nl-NL'
        /// </summary>
        public virtual string CultureName { get; set; }
        public virtual string NativeNaam { get; set; }
    }

    public partial class Nieuws
        : IKlantAfkorting, IReturn<IEnumerable<NieuwsResponse>>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Id and MenuItemId are nullable, so either can be left out. Skip is a plain int, so a
        /// request without it starts at 0.
        /// </summary>
        public virtual int? Id { get; set; }
        public virtual int? MenuItemId { get; set; }
        public virtual int Skip { get; set; }
    }

    public partial class NieuwsResponse
    {
        public virtual int Id { get; set; }
        public virtual DateTime StartDatum { get; set; }
        public virtual string Titel { get; set; }
        public virtual string Inleiding { get; set; }
        public virtual string ItemUrl { get; set; }
        public virtual string ItemTarget { get; set; }
        public virtual string AfbeeldingUrl { get; set; }
    }

    public partial class Personen
        : IKlantAfkorting, IReturn<PersonenResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        public virtual string Prefix { get; set; }
        /// <summary>
        /// ClubId is a plain int and Prefix is a string, and both are sent together with
        /// KlantAfkorting.
        /// </summary>
        public virtual int ClubId { get; set; }
    }

    public partial class PersonenResponse
    {
        public virtual List<Persoon> Personen { get; set; }
    }

    public partial class Persoon
    {
        public virtual int Id { get; set; }
        public virtual string Naam { get; set; }
    }

    [Route("/{KlantAfkorting}/fwd/{Type}", "GET")]
    public partial class Redirect
        : IKlantAfkorting, IReturn<RedirectResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Type is a plain string, not RedirectType, so any path segment is accepted at binding
        /// time.
        /// </summary>
        public virtual string Type { get; set; }
        public virtual bool GeenRedirect { get; set; }
    }

    public partial class RedirectResponse
    {
        public virtual string AppPageType { get; set; }
        public virtual Dictionary<string, string> AppPageTypeArgs { get; set; }
    }

    [Route("/q/{Hash}", "GET")]
    public partial class ShortUrls
        : IReturn<ShortUrlsResponse>
    {
        public virtual string Hash { get; set; }
        public virtual bool Redirect { get; set; }
    }

    public partial class ShortUrlsResponse
    {
        public virtual string Url { get; set; }
    }

    public partial class Stand
        : IKlantAfkorting, IReturn<StandResponse>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Id is a plain int, so a request without it arrives as 0.
        /// </summary>
        public virtual int Id { get; set; }
    }

    public partial class StandResponse
    {
        public virtual string Titel { get; set; }
        public virtual List<StandRegel> Regels { get; set; }
    }

    public partial class StandRegel
    {
        public virtual bool IsEigenClub { get; set; }
        public virtual string ClubEnTeam { get; set; }
        public virtual string ClubLogo { get; set; }
        public virtual int Gespeeld { get; set; }
        public virtual int Gewonnen { get; set; }
        public virtual int Gelijk { get; set; }
        public virtual int Verloren { get; set; }
        public virtual int Punten { get; set; }
        public virtual int DoelpuntenVoor { get; set; }
        public virtual int DoelpuntenTegen { get; set; }
        /// <summary>
        /// Punten and PuntenInMindering are separate fields. Nothing in this contract derives one
        /// from the other, or from the win, draw and loss counts.
        /// </summary>
        public virtual int PuntenInMindering { get; set; }
    }

    public partial class Teams
        : IKlantAfkorting, IReturn<IEnumerable<TeamsResponse>>
    {
        public virtual string KlantAfkorting { get; set; }
    }

    public partial class TeamsResponse
    {
        public virtual int Id { get; set; }
        public virtual string Naam { get; set; }
        /// <summary>
        /// TeamInfoUrl and VerslagenUrl stay in the reply next to WebViews. Removing them would
        /// change the serialized shape.
        /// </summary>
        [Obsolete("nieuwe app gebruikt WebViews property")]
        public virtual string TeamInfoUrl { get; set; }
        [Obsolete("nieuwe app gebruikt WebViews property")]
        public virtual string VerslagenUrl { get; set; }
        public virtual List<TeamWebView> WebViews { get; set; }
    }

    public partial class TeamWebView
    {
        public virtual string Titel { get; set; }
        /// <summary>
        /// UrlRelatief is a relative URL, so the client has to combine it with a base before it can
        /// load it.
        /// </summary>
        public virtual string UrlRelatief { get; set; }
        public virtual string OnderdeelNaamIntern { get; set; }
    }

    public partial class Wedstrijden
        : IKlantAfkorting, IReturn<IEnumerable<WedstrijdenResponse>>
    {
        public virtual string KlantAfkorting { get; set; }
        /// <summary>
        /// Id and TeamId are nullable filters. Uitslagen and OokNietEigenWedstrijden are plain
        /// bools that default to false when they are not sent.
        /// </summary>
        public virtual int? Id { get; set; }
        public virtual int? TeamId { get; set; }
        public virtual bool Uitslagen { get; set; }
        public virtual bool OokNietEigenWedstrijden { get; set; }
    }

    public partial class WedstrijdenResponse
    {
        public virtual int Id { get; set; }
        public virtual DateTime Datum { get; set; }
        public virtual DateTime DatumTot { get; set; }
        public virtual int? DiepsteCompetitieId { get; set; }
        public virtual WedstrijdThuisUitEnum ThuisOfUit { get; set; }
        public virtual WedstrijdTeam ThuisTeam { get; set; }
        public virtual WedstrijdTeam UitTeam { get; set; }
        /// <summary>
        /// The property is spelled Accomodatie while its type is AppAccommodatie. The spelling is
        /// the serialized key, so changing it changes the JSON name.
        /// </summary>
        public virtual AppAccommodatie Accomodatie { get; set; }
        public virtual string Veld { get; set; }
        public virtual int TeamSortering { get; set; }
        public virtual bool Afgelast { get; set; }
        public virtual string Scheidsrechter { get; set; }
        public virtual string CompetitieNaam { get; set; }
        public virtual bool IsBeker { get; set; }
        public virtual bool IsLive { get; set; }
        public virtual string HuidigeMinuut { get; set; }
        public virtual string WedstrijdNummer { get; set; }
        public virtual List<WedstrijdGebeurtenis> Gebeurtenissen { get; set; }
    }

    public partial class WedstrijdTeam
    {
        public virtual string ClubLogo { get; set; }
        public virtual int? ClubId { get; set; }
        public virtual string Naam { get; set; }
        /// <summary>
        /// A nullable int, so no score (null) stays separate from a score of 0.
        /// </summary>
        public virtual int? Uitslag { get; set; }
        public virtual string Kleedkamer { get; set; }
        public virtual int? AanwezigVertrektijdRelatiefInMinuten { get; set; }
        public virtual string OpstellingImgUrl { get; set; }
    }

    public partial class WedstrijdGebeurtenis
    {
        public virtual int? Minuut { get; set; }
        public virtual bool MinuutTonen { get; set; }
        public virtual string PersoonVolledigeNaam { get; set; }
        public virtual bool Persoon1van2 { get; set; }
        public virtual bool Persoon2van2 { get; set; }
        public virtual string Prefix { get; set; }
        public virtual string Suffix { get; set; }
        /// <summary>
        /// Type is nullable, so an event can carry no type even though WedstrijdGebeurtenisTypeEnum
        /// has a 0 member, Doelpunt.
        /// </summary>
        public virtual WedstrijdGebeurtenisTypeEnum? Type { get; set; }
        public virtual WedstrijdThuisUitEnum UitOfThuis { get; set; }
    }

    public partial class AppAccommodatie
    {
        public virtual string UniqueKey { get; set; }
        public virtual string Naam { get; set; }
        public virtual string Adres { get; set; }
        public virtual string Postcode { get; set; }
        public virtual string Plaats { get; set; }
        public virtual string Telefoon { get; set; }
        /// <summary>
        /// Lat and Lng are nullable doubles, so a venue without coordinates sends null rather than
        /// 0,0.
        /// </summary>
        public virtual double? Lat { get; set; }
        public virtual double? Lng { get; set; }
    }

    /// <summary>
    /// There are no explicit numbers, so Herkeuring is 0 and Afgelast is 1. Reordering the members
    /// would change their values.
    /// </summary>
    public enum AfgelastingenResponseStatusEnum
    {
        Herkeuring,
        Afgelast,
    }

    public enum AfgelastingenResponseTypeEnum
    {
        Training,
        Wedstrijd,
    }

    /// <summary>
    /// Each member is its own bit (1, 2, 4, 8), so any mix fits in one value. For example, 1|4|8 =
    /// 13 means Algemeen, VrijwilligerPlanning and Liveblog. 0 is no category and has no name.
    /// </summary>
    [Flags]
    public enum AppGebruikerNotificatieCategorie
    {
        Algemeen = 1,
        Afgelastingen = 2,
        VrijwilligerPlanning = 4,
        Liveblog = 8,
    }

    /// <summary>
    /// The explicit numbers fix each member's value whatever the order, and 0 is left without a
    /// name.
    /// </summary>
    public enum AppOnderdeelEnum
    {
        Nieuws = 1,
        Uitslagen = 2,
        Programma = 3,
        Afgelastingen = 4,
        Vrijwilligersrooster = 5,
        Topscorers = 6,
    }

    public enum AppleIconResponseType
    {
        Xml = 1,
        Icons = 2,
    }

    /// <summary>
    /// Every request that carries a per-client value implements this, so code can reach
    /// KlantAfkorting through the interface.
    /// </summary>
    public interface IKlantAfkorting
    {
        string KlantAfkorting { get; set; }
    }

    /// <summary>
    /// The values 1, 2, 4 and 64 are separate bits and can be OR-ed. Without [Flags], ToString on a
    /// combination such as 3 prints the number.
    /// </summary>
    public enum LiveblogGroepenEnum
    {
        AppGebruiker = 1,
        WebsiteGebruiker = 2,
        Persoon = 4,
        CmsGebruiker = 64,
    }

    public enum RedirectType
    {
        /// <summary>
        /// Serializers that honor EnumMember write and read the given string instead of the member
        /// name. Inloggen has no attribute and uses its own name.
        /// </summary>
        [EnumMember(Value = "registratie-afronden")]RegistratieAfronden,
        [EnumMember(Value = "ocw-webshop-overzicht")]OcwWebshopOverzicht,
        Inloggen,
    }

    public enum BannerLocatieEnum
    {
        AppNieuws = 2,
        AppAfgelastingen = 3,
        AppProgramma = 4,
        AppUitslagen = 5,
        AppVrijwilligerrooster = 6,
        AppTopscorers = 7,
        AppTeamSponsor = 8,
    }

    /// <summary>
    /// ScoreWCST, Doelpunt, Kaart and Wissel sit next to the plain Bericht and FotoBericht types,
    /// and the post request has matching optional fields.
    /// </summary>
    public enum LiveBlogItemInputTypeEnum
    {
        Bericht = 1,
        FotoBericht = 2,
        ScoreWCST = 3,
        Doelpunt = 4,
        Kaart = 5,
        Wissel = 6,
    }

    public enum KaartTypeEnum
    {
        Geel = 1,
        Rood = 2,
    }

    /// <summary>
    /// Onbekend is 0, so it is the default whenever a DoelpuntTypeEnum is not set. The other
    /// members are numbered 1 to 16 in order.
    /// </summary>
    public enum DoelpuntTypeEnum
    {
        Onbekend = 0,
        Penalty = 1,
        Kopbal = 2,
        Corner = 3,
        EigenGoal = 4,
        VrijeSchop = 5,
        Schot = 6,
        Intikker = 7,
        Solo = 8,
        Scrimmage = 9,
        Stift = 10,
        Lob = 11,
        Omhaal = 12,
        Hakje = 13,
        AchterStandbeen = 14,
        Afstandschot = 15,
        Volley = 16,
    }

    /// <summary>
    /// There are no explicit numbers, so Doelpunt is 0 and WisselUit is 6. WisselIn and WisselUit
    /// are separate members, so a substitution can appear as two events.
    /// </summary>
    public enum WedstrijdGebeurtenisTypeEnum
    {
        Doelpunt,
        EigenDoelpunt,
        Geel,
        GeelRood,
        Rood,
        WisselIn,
        WisselUit,
    }

    /// <summary>
    /// Thuis is 0, so a WedstrijdThuisUitEnum that is not set reads as Thuis.
    /// </summary>
    public enum WedstrijdThuisUitEnum
    {
        Thuis,
        Uit,
    }
}
