/*
 * Pins a home-screen shortcut that opens MainActivity, labelled with the club name and drawn with
 * the club logo. The logo is downloaded from the configured URL through the Forms image loader
 * into a bitmap. If there is no URL, the call ends silently. If no bitmap could be loaded, a short
 * toast reports it and nothing is pinned. The iOS icon toggle has no Android counterpart and
 * throws.
 */
using Android.App;
using Android.Content;
using Android.Graphics;
using Android.OS;
using Android.Widget;
using System;
using System.IO;
using AndroidX.Core.Content;
using AndroidX.Core.Content.PM;
using AndroidX.Core.Graphics.Drawable;
using Xamarin.Essentials;
using Xamarin.Forms;
using Xamarin.Forms.Platform.Android;
using static AndroidX.Core.Content.ContextCompat;
using static AndroidX.Core.Content.PM.ShortcutManagerCompat;
using Path = System.IO.Path;
using Android.Content.PM;

namespace DrameRex.Droid
{
    class AppIconHelper : IAppIconHelper
    {
        /// <summary>
        /// Plaats een snelkoppeling naar de DrameRex op het telefoonscherm met het logo van de club.
        /// </summary>
        public async void GenerateShortCutOpAndroidAsync()
        {
            // This check comes before any activity lookup or network work.
            if (Config.KlantDetails.LogoUrl == null)
                return;

            var currentActivity = Xamarin.Essentials.Platform.CurrentActivity;

            var imageLoader = new ImageLoaderSourceHandler();
            var imageSource = ImageSource.FromUri(new Uri(Config.KlantDetails.LogoUrl));
            var bitmap = await imageLoader.LoadImageAsync(imageSource, null);

            if (bitmap == null)
            {
                Android.Widget.Toast.MakeText(Android.App.Application.Context, "Geen logo gevonden om te gebruiken...",
                  Android.Widget.ToastLength.Short)
                  .Show();

                return;
            }

            // The id is fixed, so every pin request refers to the same shortcut id.
            var builder = new ShortcutInfoCompat.Builder(currentActivity, "ShortcutId");
            var intent = new Intent(currentActivity, typeof(MainActivity));
            intent.PutExtra("id", "1");
            // A shortcut intent must carry an action, so ActionMain is set before the intent is
            // attached to the builder.
            intent.SetAction(Intent.ActionMain);
            builder.SetIntent(intent);
            builder.SetShortLabel(Config.KlantDetails.ClubNaam);
            builder.SetIcon(IconCompat.CreateWithBitmap(bitmap));
            ShortcutInfoCompat shortcut = builder.Build();
            // No IntentSender is passed, so the app gets no callback when the user confirms the
            // pin.
            RequestPinShortcut(currentActivity, shortcut, null);

            // Alleen tonen bij < Api26, anders wordt het namelijk gelijk getoond
            if (Build.VERSION.SdkInt < BuildVersionCodes.O)
                Android.Widget.Toast.MakeText(Android.App.Application.Context,
                    "Snelkoppeling toegevoegd aan startscherm",
                    Android.Widget.ToastLength.Short)
                    .Show();
        }

        public void ToggleIcoonOpIOS(string klantAfkorting, Action actieBijOnsuccesvolInschakelen, bool? aanzetten = null)
        {
            throw new System.NotSupportedException();
        }
    }
}
