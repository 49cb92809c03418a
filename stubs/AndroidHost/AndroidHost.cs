// Stand-in for Android as the host of the app: it sets up a stand-in device (screen, status bar,
// model, SDK level), installs the app from its AndroidManifest.xml, creates MainActivity and runs
// its OnCreate, as Android does at launch, then prints what the app set.
// Start: dotnet run --project stubs/AndroidHost -- --club <code> [--api <url>] [--width 1080]
//        [--height 1920] [--statusbar 63] [--model "Stand-in phone"] [--sdk 33]
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using Android.App;
using Android.Content;
using Android.Content.PM;
using Android.Content.Res;
using Android.OS;
using DrameRex;
using DrameRex.Droid;
using Xamarin.Forms.Platform.Android;

public static class AndroidHost
{
    public static MainActivity Start(string api, string club, int width, int height, int statusBar, string model, int sdk)
    {
        Build.Model = model;
        Build.VERSION.SdkInt = (BuildVersionCodes)sdk;
        var resources = new Resources();
        resources.DisplayMetrics.WidthPixels = width;
        resources.DisplayMetrics.HeightPixels = height;
        resources.AddDimension("android", "status_bar_height", statusBar);

        XNamespace android = "http://schemas.android.com/apk/res/android";
        var manifest = XDocument.Load(Path.Combine(AppContext.BaseDirectory, "AndroidManifest.xml")).Root;
        var package = new PackageInfo
        {
            PackageName = (string)manifest.Attribute("package"),
            VersionName = (string)manifest.Attribute(android + "versionName"),
        };
        Application.Context = new Context { Resources = resources, PackageName = package.PackageName, PackageManager = new PackageManager(package) };

        Config.ApiUrl = api;
        Config.KlantAfkorting = club;
        var activity = new MainActivity();
        Instrumentation.CallActivityOnCreate(activity, new Bundle());
        return activity;
    }

    /// <summary>
    /// The native view that the renderer made for the app's WebView.
    /// </summary>
    public static Android.Webkit.WebView WebView() =>
        ((Xamarin.Forms.IElementController)Xamarin.Forms.Application.Current.MainPage).Descendants().OfType<Xamarin.Forms.WebView>()
            .Select(view => ((WebViewRenderer)Platform.GetRenderer(view)).Control).Single();

    static int Main(string[] args)
    {
        var settings = new Dictionary<string, string>
        {
            ["api"] = "http://127.0.0.1:5080", ["width"] = "1080", ["height"] = "1920", ["statusbar"] = "63",
            ["model"] = "Stand-in phone", ["sdk"] = "33",
        };
        for (var i = 0; i + 1 < args.Length; i += 2)
            settings[args[i].TrimStart('-')] = args[i + 1];
        if (!settings.ContainsKey("club"))
        {
            Console.WriteLine("usage: AndroidHost --club <code> [--api <url>] [--width n] [--height n] [--statusbar n] [--model name] [--sdk n]");
            return 1;
        }

        var activity = Start(settings["api"], settings["club"], int.Parse(settings["width"]), int.Parse(settings["height"]),
            int.Parse(settings["statusbar"]), settings["model"], int.Parse(settings["sdk"]));

        var webView = WebView();
        var theme = typeof(Resource.Style).GetFields().FirstOrDefault(f => (int)f.GetValue(null) == activity.Window.ThemeResId)?.Name;
        Console.WriteLine($"club: {Config.KlantDetails?.ClubNaam ?? "(no details)"}");
        Console.WriteLine($"DeviceSize: {DeviceSize.ScreenWidth} x {DeviceSize.ScreenHeight}");
        Console.WriteLine($"status bar: {activity.Window.StatusBarColor}");
        Console.WriteLine($"theme: {theme ?? "(app theme)"}");
        Console.WriteLine($"WebView: {webView.Url ?? "(nothing loaded)"}");
        Console.WriteLine($"user agent: {webView.Settings.UserAgentString}");
        Console.WriteLine($"multiple windows: {webView.Settings.SupportMultipleWindows()}");
        return 0;
    }
}
