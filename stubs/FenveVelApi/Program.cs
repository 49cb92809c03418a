// Stand-in for the FenveVel API, the ServiceStack web service whose request and response classes
// 004_FenveVelServiceModel holds; the service itself can't be had. It answers what the project's
// code sends, the way a ServiceStack JsonServiceClient sends it: KlantDetails from the clubs in
// clubs.json, and the logo files that a club's LogoUrl points at. Start: dotnet run -- <url>
using System.Text.Json;
using System.Text.Json.Serialization;
using FenveVel.ServiceModel;
using Microsoft.Extensions.FileProviders;

FenveVelApi.Build(args.Length > 0 ? args[0] : "http://127.0.0.1:5080").Run();

public static class FenveVelApi
{
    static readonly JsonSerializerOptions json = new JsonSerializerOptions
    {
        PropertyNamingPolicy = null,
        DefaultIgnoreCondition = JsonIgnoreCondition.WhenWritingNull,
        Converters = { new JsonStringEnumConverter() },
    };

    public static WebApplication Build(string url)
    {
        var folder = AppContext.BaseDirectory;
        // The keys are the club codes (KlantAfkorting); a club's LogoUrl is relative to this service.
        var clubs = new Dictionary<string, JsonElement>(
            JsonSerializer.Deserialize<Dictionary<string, JsonElement>>(File.ReadAllText(Path.Combine(folder, "clubs.json"))),
            StringComparer.OrdinalIgnoreCase);

        var builder = WebApplication.CreateBuilder();
        builder.WebHost.UseUrls(url);
        var app = builder.Build();
        app.UseStaticFiles(new StaticFileOptions
        {
            FileProvider = new PhysicalFileProvider(Path.Combine(folder, "logos")),
            RequestPath = "/logos",
        });
        app.MapGet("/json/reply/KlantDetails", (string klantAfkorting, HttpRequest request) =>
        {
            if (klantAfkorting == null || !clubs.TryGetValue(klantAfkorting, out var club))
                return Results.NotFound();
            var details = club.Deserialize<KlantDetailsResponse>(json);
            if (details.LogoUrl != null)
                details.LogoUrl = new Uri(new Uri($"{request.Scheme}://{request.Host}"), details.LogoUrl).ToString();
            return Results.Json(details, json);
        });
        return app;
    }
}
