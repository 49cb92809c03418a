// Stand-in for Android's Android.Content, Android.Content.PM, Android.Content.Res and Android.Util
// APIs: the members that the app calls, with the device's values that the launcher gives.
using System;
using System.Collections.Generic;
using System.Linq;
using Android.Content.PM;
using Android.Content.Res;

namespace Android.Content
{
    public class Context
    {
        public Resources Resources { get; set; }
        public string PackageName { get; set; }
        public PackageManager PackageManager { get; set; }
    }

    public class Intent
    {
        public const string ActionMain = "android.intent.action.MAIN";
        public const string ActionView = "android.intent.action.VIEW";
        public const string CategoryDefault = "android.intent.category.DEFAULT";
        public const string CategoryBrowsable = "android.intent.category.BROWSABLE";

        readonly Dictionary<string, string> extras = new Dictionary<string, string>();

        /// <summary>
        /// Component is the activity type here and the context is ignored, unlike Android, which
        /// keeps a ComponentName built from the context's package.
        /// </summary>
        public Intent(Context packageContext, Type type) { Component = type; }

        /// <summary>
        /// The activity that the intent starts.
        /// </summary>
        public Type Component { get; }
        public string Action { get; private set; }

        public Intent SetAction(string action)
        {
            Action = action;
            return this;
        }

        public Intent PutExtra(string name, string value)
        {
            extras[name] = value;
            return this;
        }

        public string GetStringExtra(string name) => extras.TryGetValue(name, out var value) ? value : null;
    }

    public class IntentSender { }
}

namespace Android.Content.PM
{
    public enum LaunchMode { Multiple, SingleTop, SingleTask, SingleInstance }

    [Flags]
    public enum ConfigChanges { Orientation = 0x80, ScreenSize = 0x400 }

    public enum Permission { Denied = -1, Granted = 0 }

    public class PackageInfo
    {
        public string PackageName { get; set; }
        public string VersionName { get; set; }
    }

    public class PackageManager
    {
        readonly PackageInfo[] installed;

        public PackageManager(params PackageInfo[] installed) { this.installed = installed; }

        /// <summary>
        /// Flags are ignored, and an unknown package throws InvalidOperationException here, unlike
        /// Android, which throws PackageManager.NameNotFoundException.
        /// </summary>
        public PackageInfo GetPackageInfo(string packageName, int flags) => installed.Single(p => p.PackageName == packageName);
    }
}

namespace Android.Content.Res
{
    public class Resources
    {
        readonly Dictionary<string, int> identifiers = new Dictionary<string, int>();
        readonly Dictionary<int, int> dimensionPixelSizes = new Dictionary<int, int>();

        public Android.Util.DisplayMetrics DisplayMetrics { get; } = new Android.Util.DisplayMetrics();

        /// <summary>
        /// Adds a dimension resource of the device, such as android:dimen/status_bar_height.
        /// </summary>
        public void AddDimension(string package, string name, int pixels)
        {
            var id = 0x01050000 + identifiers.Count;
            identifiers[$"{package}:dimen/{name}"] = id;
            dimensionPixelSizes[id] = pixels;
        }

        /// <summary>
        /// 0 when the device has no such resource.
        /// </summary>
        public int GetIdentifier(string name, string defType, string defPackage) =>
            identifiers.TryGetValue($"{defPackage}:{defType}/{name}", out var id) ? id : 0;

        /// <summary>
        /// An unknown id throws KeyNotFoundException here, unlike Android, which throws
        /// Resources.NotFoundException.
        /// </summary>
        public int GetDimensionPixelSize(int id) => dimensionPixelSizes[id];
    }
}

namespace Android.Util
{
    public class DisplayMetrics
    {
        public int WidthPixels { get; set; }
        public int HeightPixels { get; set; }
    }
}
