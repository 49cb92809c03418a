// Stand-in for AndroidX Core and Java's exceptions as Android gives them: the members that the app
// calls. The stand-in home screen keeps each pinned shortcut.
using System.Collections.Concurrent;
using Android.Content;
using Android.Graphics;
using AndroidX.Core.Graphics.Drawable;

namespace AndroidX.Core.Content
{
    public static class ContextCompat { }
}

namespace AndroidX.Core.Content.PM
{
    public class ShortcutInfoCompat
    {
        public string Id { get; private set; }
        public Intent Intent { get; private set; }
        public string ShortLabel { get; private set; }
        public IconCompat Icon { get; private set; }

        public class Builder
        {
            readonly ShortcutInfoCompat info;

            public Builder(Context context, string id) { info = new ShortcutInfoCompat { Id = id }; }

            public Builder SetIntent(Intent intent)
            {
                info.Intent = intent;
                return this;
            }

            public Builder SetShortLabel(string shortLabel)
            {
                info.ShortLabel = shortLabel;
                return this;
            }

            public Builder SetIcon(IconCompat icon)
            {
                info.Icon = icon;
                return this;
            }

            public ShortcutInfoCompat Build() => info;
        }
    }

    public static class ShortcutManagerCompat
    {
        /// <summary>
        /// The shortcuts on the home screen, by id.
        /// </summary>
        public static ConcurrentDictionary<string, ShortcutInfoCompat> Pinned { get; } = new ConcurrentDictionary<string, ShortcutInfoCompat>();

        public static bool RequestPinShortcut(Context context, ShortcutInfoCompat shortcut, IntentSender callback)
        {
            Pinned[shortcut.Id] = shortcut;
            return true;
        }
    }
}

namespace AndroidX.Core.Graphics.Drawable
{
    public class IconCompat
    {
        public Bitmap Bitmap { get; private set; }

        public static IconCompat CreateWithBitmap(Bitmap bits) => new IconCompat { Bitmap = bits };
    }
}

namespace Java.Net
{
    public class SocketTimeoutException : System.Exception { }
}

// A namespace that the app imports without calling anything in it.
namespace Java.Util { public sealed class Locale { } }
