// Stand-in for Android's Android.Views, Android.Graphics, Android.Webkit and Android.Widget APIs:
// the members that the app calls. What the app shows is kept, so that the launcher can print it.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Globalization;
using Android.Content;
using Android.Graphics;

namespace Android.Views
{
    [Flags]
    public enum WindowManagerFlags
    {
        TranslucentStatus = 0x04000000,
        DrawsSystemBarBackgrounds = unchecked((int)0x80000000),
    }

    public class Window
    {
        public WindowManagerFlags Flags { get; private set; }
        public Color StatusBarColor { get; private set; } = Color.Black;

        /// <summary>
        /// The style that the window's content was made with; 0 for the app's theme. A SetTheme after
        /// the content view was set leaves it as it is.
        /// </summary>
        public int ThemeResId { get; internal set; }

        public void AddFlags(WindowManagerFlags flags) => Flags |= flags;
        public void ClearFlags(WindowManagerFlags flags) => Flags &= ~flags;
        public void SetStatusBarColor(Color color) => StatusBarColor = color;
    }
}

namespace Android.Graphics
{
    public readonly record struct Color(byte A, byte R, byte G, byte B)
    {
        public static Color Black => Argb(255, 0, 0, 0);
        public static Color White => Argb(255, 255, 255, 255);

        public static Color Argb(int alpha, int red, int green, int blue) =>
            new Color((byte)alpha, (byte)red, (byte)green, (byte)blue);

        /// <summary>
        /// Reads #RRGGBB or #AARRGGBB.
        /// </summary>
        public static Color ParseColor(string colorString)
        {
            if (colorString == null || !colorString.StartsWith("#") || (colorString.Length != 7 && colorString.Length != 9)
                || !uint.TryParse(colorString.Substring(1), NumberStyles.HexNumber, CultureInfo.InvariantCulture, out var argb))
                throw new ArgumentException("Unknown color: " + colorString);
            if (colorString.Length == 7)
                argb |= 0xFF000000;
            return Argb((int)(argb >> 24), (int)(argb >> 16) & 0xFF, (int)(argb >> 8) & 0xFF, (int)argb & 0xFF);
        }
    }

    /// <summary>
    /// An image as it was downloaded.
    /// </summary>
    public sealed class Bitmap
    {
        public Bitmap(byte[] bytes) { Bytes = bytes; }

        public byte[] Bytes { get; }
    }
}

namespace Android.Webkit
{
    public class WebView
    {
        public WebView(Context context) { }

        public WebSettings Settings { get; } = new WebSettings();
        public string Url { get; private set; }

        public void LoadUrl(string url) => Url = url;
    }

    public class WebSettings
    {
        bool supportMultipleWindows;

        /// <summary>
        /// The device's WebView user agent, made from the model and SDK level of the device.
        /// </summary>
        public string UserAgentString { get; set; } =
            $"Mozilla/5.0 (Linux; Android SDK {(int)Android.OS.Build.VERSION.SdkInt}; {Android.OS.Build.Model}; wv) AppleWebKit/537.36 (KHTML, like Gecko) Mobile Safari/537.36";

        public void SetSupportMultipleWindows(bool support) => supportMultipleWindows = support;
        public bool SupportMultipleWindows() => supportMultipleWindows;
    }

    public interface IValueCallback { }

    /// <summary>
    /// The cookies that the device's WebViews hold, per URL.
    /// </summary>
    public class CookieManager
    {
        readonly ConcurrentDictionary<string, string> cookies = new ConcurrentDictionary<string, string>();

        public static CookieManager Instance { get; } = new CookieManager();

        public void SetCookie(string url, string value) => cookies.AddOrUpdate(url, value, (_, oud) => oud + "; " + value);
        public bool HasCookies() => !cookies.IsEmpty;
        public void RemoveAllCookies(IValueCallback callback) => cookies.Clear();
    }
}

namespace Android.Widget
{
    public enum ToastLength { Short, Long }

    public class Toast
    {
        readonly string text;

        Toast(string text) { this.text = text; }

        /// <summary>
        /// The texts of the toasts shown on the device, oldest first.
        /// </summary>
        public static ConcurrentQueue<string> Shown { get; } = new ConcurrentQueue<string>();

        public static Toast MakeText(Context context, string text, ToastLength duration) => new Toast(text);

        public void Show() => Shown.Enqueue(text);
    }
}

// Namespaces that the app imports without calling anything in them.
namespace Android.Net { public sealed class ConnectivityManager { } }
namespace Android.Provider { public static class Settings { } }
