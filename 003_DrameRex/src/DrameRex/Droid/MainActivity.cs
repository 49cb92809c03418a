/*
 * Android entry activity, also opened by verified https app links; SingleTask keeps one instance
 * for those launches. OnCreate records the screen size minus the status bar and initialises Forms.
 * It then registers the Android services in the DiContainer before resolving and starting App.
 * After that it colours the status bar from the club's base colour and picks a dark splash theme
 * for light colours, all before base.OnCreate and LoadApplication. Permission results go both to
 * Essentials and to the ZXing handler.
 */
using Android.App;
using Android.Content.PM;
using Android.OS;
using Android.Views;
using DrameRex;
using Xamarin.Forms;
using ZXing.Net.Mobile.Android;
using ZXing.Net.Mobile.Forms.Android;
using Xamarin.Forms.Platform.Android.AppLinks;
using Android.Runtime;
using System.Linq;
using Java.Util;
using Android.Util;
using Plugin.Media;
using Android.Content;
using Android.Provider;

namespace DrameRex.Droid
{
    [Activity(Label = "Club App",
              LaunchMode = LaunchMode.SingleTask,
              MainLauncher = true,
              ConfigurationChanges = ConfigChanges.ScreenSize | ConfigChanges.Orientation)]
    [IntentFilter(new[] { Android.Content.Intent.ActionView },
              Categories = new[] { Android.Content.Intent.CategoryDefault, Android.Content.Intent.CategoryBrowsable },
              AutoVerify = true,
              DataScheme = "https",
              DataHost = "teamapp.example",
              DataPathPrefix = "/")]
    public class MainActivity : global::Xamarin.Forms.Platform.Android.FormsAppCompatActivity
    {
        protected override void OnCreate(Bundle bundle)
        {
            // Setup voor barcode scanner
            Platform.Init();

            // Zet de namen van de views om dit af te dwingen.
            global::Xamarin.Forms.Platform.Android.FormsAppCompatActivity.ToolbarResource = Resource.Layout.toolbar;
            global::Xamarin.Forms.Platform.Android.FormsAppCompatActivity.TabLayoutResource = Resource.Layout.tabs;

            // Zet ook de device afmetingen, zo kan er op aangesloten worden in de design en gebruikt worden in de code
            DeviceSize.ScreenWidth = Resources.DisplayMetrics.WidthPixels;
            DeviceSize.ScreenHeight = Resources.DisplayMetrics.HeightPixels;

            // The dimension is looked up among framework resources; an id of 0 means none was
            // found and the full height is kept.
            int statusBarHeightId = Resources.GetIdentifier("status_bar_height", "dimen", "android");

            if (statusBarHeightId > 0)
                DeviceSize.ScreenHeight -= Resources.GetDimensionPixelSize(statusBarHeightId);

            global::Xamarin.Forms.Forms.Init(this, bundle);

            // Zorg dat alles via de DiContainer wordt opgehaald.
            DiContainer.Register<IWebViewHelper, WebviewHelperAndroid>();
            DiContainer.Register<IDeviceInfo, DeviceInfoAndroid>();
            DiContainer.Register<IAppIconHelper, AppIconHelper>();
            DiContainer.Register<IExceptionCategorieHelper, ExceptionCategorieHelperAndroid>();
            // App is resolved only after the four registrations, so anything it pulls from the
            // container gets these Android implementations.
            var app = DiContainer.Get<App>();

            // Voer ook de start methode uit.
            app.Start();

            Xamarin.Essentials.Platform.Init(this, bundle);
            // Voor googlemaps
            global::Xamarin.FormsMaps.Init(this, bundle);

            // Zet de kleurgebaseerde styling.
            Android.Graphics.Color col = Android.Graphics.Color.ParseColor(Config.KlantDetails?.BasisKleur ?? "#000000");

            // Set status bar and nav bar color
            var window = this.Window;
            // The status bar colour only shows once translucency is cleared and the window draws
            // the system bar backgrounds itself.
            window.ClearFlags(WindowManagerFlags.TranslucentStatus);
            window.AddFlags(WindowManagerFlags.DrawsSystemBarBackgrounds);

            if (Android.OS.Build.VERSION.SdkInt >= BuildVersionCodes.Lollipop)
            {
                // Each channel is scaled by 0.8 and truncated, e.g. #3366CC (51,102,204) becomes
                // (40,81,163).
                window.SetStatusBarColor(Darker(col, 0.8f));

                // A black contrast colour means the base colour is light, so the dark splash
                // variant is used.
                if (GetContrastKleur(col) == Android.Graphics.Color.Black)
                    SetTheme(Resource.Style.HellobarsplashDark);
            }

            // The theme must be set before base.OnCreate and LoadApplication make the views with it.
            base.OnCreate(bundle);

            AndroidAppLinks.Init(this);

            LoadApplication(app);
        }

        // Both Essentials and the barcode scanner's permission handler need the same result to
        // finish their pending requests.
        public override void OnRequestPermissionsResult(int requestCode, string[] permissions, [GeneratedEnum] Android.Content.PM.Permission[] grantResults)
        {
            Xamarin.Essentials.Platform.OnRequestPermissionsResult(requestCode, permissions, grantResults);

            PermissionsHandler.OnRequestPermissionsResult(requestCode, permissions, grantResults);
        }

        // With a factor between 0 and 1 every channel shrinks toward zero while alpha stays
        // unchanged.
        static Android.Graphics.Color Darker(Android.Graphics.Color color, float factor)
        {
            return Android.Graphics.Color.Argb(
                color.A,
                System.Math.Max((int)(color.R * factor), 0),
                System.Math.Max((int)(color.G * factor), 0),
                System.Math.Max((int)(color.B * factor), 0));
        }

        // Perceived brightness weights red, green and blue by .299, .587 and .114. White gives
        // 255, above 130, so the contrast colour is black. #3366CC gives sqrt(777.7+6107.1+4744.2)
        // ≈ 107, so it is white.
        public static Android.Graphics.Color GetContrastKleur(Android.Graphics.Color kleur)
        {
            var r = kleur.R;
            var g = kleur.G;
            var b = kleur.B;

            // The cast truncates, so a brightness of 130.9 counts as 130 and yields white.
            if ((int)System.Math.Sqrt(r * r * .299 + g * g * .587 + b * b * .114) > 130)
                return Android.Graphics.Color.Black;
            else
                return Android.Graphics.Color.White;
        }
    }
}
