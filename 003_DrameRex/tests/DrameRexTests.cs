/*
 * Runs the Android app against a local FenveVel API and checks what a launch leaves behind: status
 * bar colour and theme, the WebView, permission forwarding, cookies, device info, pinned shortcuts
 * and exception categories. The Api fixture starts one server on a free port, and every test in
 * the class shares it; Launch starts the app on a 1080 x 1920 screen with a 63-pixel status bar.
 * Launches write static state (Config, DeviceSize, toasts, pinned shortcuts), so parallel runs are
 * off and the constructor clears the toast and shortcut lists before each test.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using Android.Content;
using Android.Content.PM;
using Android.Graphics;
using Android.Webkit;
using Android.Widget;
using AndroidX.Core.Content.PM;
using DrameRex;
using DrameRex.Droid;
using Microsoft.AspNetCore.Builder;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

public sealed class Api : IDisposable
{
    /// <summary>
    /// Port 0 lets the OS pick a free port; Launch reads the bound address back from Urls.
    /// </summary>
    public readonly WebApplication App = FenveVelApi.Build("http://127.0.0.1:0");

    /// <summary>
    /// Blocks until the server listens, so no test hits a closed port.
    /// </summary>
    public Api() => App.StartAsync().Wait();

    public void Dispose() => App.StopAsync().Wait();
}

public class DrameRexTests : IClassFixture<Api>
{
    readonly Api api;

    public DrameRexTests(Api api)
    {
        this.api = api;
        Toast.Shown.Clear();
        ShortcutManagerCompat.Pinned.Clear();
    }

    /// <summary>
    /// Model and SDK level flow into the device user agent that TheClubSiteOpensInTheAppsWebView
    /// checks.
    /// </summary>
    MainActivity Launch(string club) => AndroidHost.Start(api.App.Urls.Single(), club, 1080, 1920, 63, "Pixel 5", 33);

    /// <summary>
    /// onbekend is unknown to the API, so it keeps the window defaults: a black status bar and
    /// theme 0, which is the app's own theme.
    /// </summary>
    [Theory]
    [InlineData("vvblauw", 40, 81, 163, 0)]
    [InlineData("geelzwart", 204, 163, 0, Resource.Style.HellobarsplashDark)]
    [InlineData("onbekend", 0, 0, 0, 0)]
    public void LaunchColoursTheStatusBarAfterTheClub(string club, int r, int g, int b, int theme)
    {
        var activity = Launch(club);

        // Height 1857 is 1920 minus the 63-pixel status bar.
        Assert.Equal((1080, 1857), (DeviceSize.ScreenWidth, DeviceSize.ScreenHeight));
        Assert.Equal(club == "onbekend", Config.KlantDetails == null);
        Assert.IsType<App>(Xamarin.Forms.Application.Current);
        Assert.Equal(Color.Argb(255, r, g, b), activity.Window.StatusBarColor);
        Assert.Equal(theme, activity.Window.ThemeResId);
    }

    [Fact]
    public void TheClubSiteOpensInTheAppsWebView()
    {
        Launch("vvblauw");

        var webView = AndroidHost.WebView();
        Assert.Equal("https://vvblauw.example/", webView.Url);
        // The app is expected to end the device's own user agent with " DrameRex".
        Assert.Matches(@"Pixel 5.* DrameRex$", webView.Settings.UserAgentString);
        // The native control starts with multiple windows on, so false means the app switched them
        // off.
        Assert.False(webView.Settings.SupportMultipleWindows());
    }

    [Fact]
    public void PermissionResultsReachEssentialsAndTheScanner()
    {
        var activity = Launch("vvblauw");
        var permissions = new[] { "android.permission.CAMERA" };
        var grantResults = new[] { Permission.Granted };

        activity.OnRequestPermissionsResult(7, permissions, grantResults);

        Assert.Equal((7, permissions, grantResults), Xamarin.Essentials.Platform.PermissionsResult);
        Assert.Equal((7, permissions, grantResults), ZXing.Net.Mobile.Android.PermissionsHandler.PermissionsResult);
    }

    [Fact]
    public void WebViewHelperDeletesTheCookies()
    {
        Launch("vvblauw");
        CookieManager.Instance.SetCookie("https://vvblauw.example/", "sessie=1");

        DiContainer.Get<IWebViewHelper>().DeleteCookies();

        Assert.False(CookieManager.Instance.HasCookies());
    }

    [Fact]
    public void DeviceInfoGivesTheAppVersionAndModel()
    {
        Launch("vvblauw");

        var info = DiContainer.Get<IDeviceInfo>();

        Assert.Equal(("1.0", "Pixel 5"), (info.AppVersie, info.DeviceModel));
    }

    [Fact]
    public async Task ShortcutIsPinnedWithTheClubsNameAndLogo()
    {
        Launch("vvblauw");

        DiContainer.Get<IAppIconHelper>().GenerateShortCutOpAndroidAsync();

        // The shortcut appears only after the logo download, so the test polls instead of checking
        // at once.
        var shortcut = await Eventually(() => ShortcutManagerCompat.Pinned.Values.SingleOrDefault());
        Assert.Equal("VV Blauw", shortcut.ShortLabel);
        Assert.Equal(File.ReadAllBytes(Path.Combine(AppContext.BaseDirectory, "logos", "vvblauw.png")), shortcut.Icon.Bitmap.Bytes);
        Assert.Equal((typeof(MainActivity), Intent.ActionMain, "1"), (shortcut.Intent.Component, shortcut.Intent.Action, shortcut.Intent.GetStringExtra("id")));
        Assert.Empty(Toast.Shown);
    }

    [Fact]
    public void WithoutLogoUrlNothingIsPinned()
    {
        Launch("geelzwart");
        var helper = DiContainer.Get<IAppIconHelper>();

        helper.GenerateShortCutOpAndroidAsync();

        Assert.Empty(ShortcutManagerCompat.Pinned);
        Assert.Empty(Toast.Shown);
        Assert.Throws<NotSupportedException>(() => helper.ToggleIcoonOpIOS("geelzwart", () => { }));
    }

    [Fact]
    public async Task ALogoThatCannotBeLoadedGivesAToast()
    {
        Launch("rkvgroen");

        DiContainer.Get<IAppIconHelper>().GenerateShortCutOpAndroidAsync();

        Assert.Equal("Geen logo gevonden om te gebruiken...", await Eventually(() => Toast.Shown.SingleOrDefault()));
        Assert.Empty(ShortcutManagerCompat.Pinned);
    }

    /// <summary>
    /// A Network is unreachable message wins even over an inner socket time-out; an inner time-out
    /// or a failed to connect message gives TimeOutAanroep; anything else is Overig.
    /// </summary>
    [Theory]
    [InlineData("Network is unreachable", false, ExceptionCategorieEnum.NoInternetConnection)]
    [InlineData("Network is unreachable", true, ExceptionCategorieEnum.NoInternetConnection)]
    [InlineData("time-out", true, ExceptionCategorieEnum.TimeOutAanroep)]
    [InlineData("failed to connect to /192.0.2.1", false, ExceptionCategorieEnum.TimeOutAanroep)]
    [InlineData("Object reference not set", false, ExceptionCategorieEnum.Overig)]
    public void ExceptionsAreSortedIntoCategories(string message, bool innerTimeout, ExceptionCategorieEnum categorie)
    {
        Launch("vvblauw");
        var ex = innerTimeout ? new Exception(message, new Java.Net.SocketTimeoutException()) : new Exception(message);

        Assert.Equal(categorie, DiContainer.Get<IExceptionCategorieHelper>().GetCategorie(ex));
    }

    /// <summary>
    /// Polls every 20 ms until get returns non-null or 10 seconds pass, then reads once more, so
    /// the result may still be null.
    /// </summary>
    static async Task<T> Eventually<T>(Func<T> get) where T : class
    {
        var stopwatch = Stopwatch.StartNew();
        while (get() == null && stopwatch.Elapsed < TimeSpan.FromSeconds(10))
            await Task.Delay(20);
        return get();
    }
}
