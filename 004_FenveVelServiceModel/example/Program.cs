/*
 * Command-line example of the FenveVel client: it fetches a club's details and menu, and on an API
 * error it prints the status instead. It then prints the redirect URL (type Inloggen unless a
 * third argument is given) and, with a fourth argument, a short URL. It returns 1 when fewer than
 * two arguments are given.
 */
using System;
using FenveVel.ServiceModel;
using ServiceStack;

if (args.Length < 2)
{
    Console.WriteLine("usage: FenveVel.Example <api url> <club code> [redirect type] [short url hash]");
    return 1;
}

var client = new JsonServiceClient(args[0]);
try
{
    var details = client.Get(new KlantDetails { KlantAfkorting = args[1] });
    Console.WriteLine($"{details.ClubNaam}: {details.Url}");
    Console.WriteLine($"colours {details.BasisKleur} / {details.AccentKleur}, logo {details.LogoUrl ?? "none"}");
    foreach (var item in details.MenuItems ?? new())
        Console.WriteLine($"menu: {item.Naam} {item.Url}");
}
catch (WebServiceException ex)
{
    Console.WriteLine($"club {args[1]}: {ex.StatusCode} {ex.StatusDescription}");
}
var redirect = new Redirect { KlantAfkorting = args[1], Type = args.Length > 2 ? args[2] : "Inloggen" };
Console.WriteLine("redirect: " + client.BaseUri.CombineWith(redirect.ToGetUrl()));
if (args.Length > 3)
    Console.WriteLine("short url: " + client.BaseUri.CombineWith(new ShortUrls { Hash = args[3] }.ToGetUrl()));
return 0;
