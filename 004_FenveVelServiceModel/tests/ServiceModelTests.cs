/*
 * Checks the FenveVel service model both against a local API on a free port and offline. A
 * KlantDetails GET comes back typed as KlantDetailsResponse, with club name, colour, logo URL and
 * nested menu items. Redirect and ShortUrls fill their route templates. PostAppGebruikers
 * serialises an empty FavorieteTeams list and round-trips combined notification flags.
 */
using System.Linq;
using System.Threading.Tasks;
using FenveVel.ServiceModel;
using ServiceStack;
using ServiceStack.Text;
using Xunit;

public class ServiceModelTests
{
    [Fact]
    public async Task KlantDetailsComesBackAsItsResponseType()
    {
        await using var api = FenveVelApi.Build("http://127.0.0.1:0");
        await api.StartAsync();
        var client = new JsonServiceClient(api.Urls.Single());

        KlantDetailsResponse details = client.Get(new KlantDetails { KlantAfkorting = "vvblauw" });

        Assert.Equal("VV Blauw", details.ClubNaam);
        Assert.Equal("#3366CC", details.BasisKleur);
        // LogoUrl is built on the address the server actually bound, so it changes with the port.
        Assert.Equal(api.Urls.Single() + "/logos/vvblauw.png", details.LogoUrl);
        Assert.Equal("Senioren 1", details.MenuItems[1].Childs.Single().Naam);
    }

    [Fact]
    public void RoutedRequestsFillTheirRoutes()
    {
        Assert.Equal("/vvblauw/fwd/registratie-afronden",
            new Redirect { KlantAfkorting = "vvblauw", Type = "registratie-afronden" }.ToGetUrl());
        Assert.Equal("/q/ab12", new ShortUrls { Hash = "ab12" }.ToGetUrl());
    }

    [Fact]
    public void AppGebruikerKeepsEmptyTeamsAndFlagCombinations()
    {
        var gebruiker = new PostAppGebruikers
        {
            NotificatieCategorieen = AppGebruikerNotificatieCategorie.Algemeen | AppGebruikerNotificatieCategorie.Liveblog,
        };

        var json = gebruiker.ToJson();
        var terug = json.FromJson<PostAppGebruikers>();

        Assert.Contains("\"FavorieteTeams\":[]", json);
        Assert.Equal((AppGebruikerNotificatieCategorie)9, terug.NotificatieCategorieen);
    }
}
