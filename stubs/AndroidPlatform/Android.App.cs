// Stand-in for Android's Android.App, Android.OS and Android.Runtime APIs (there is no Android
// workload here): the members that the app calls, on a stand-in device that the launcher sets up.
using System;
using Android.Content;
using Android.Content.PM;
using Android.Views;

namespace Android.App
{
    [AttributeUsage(AttributeTargets.Class)]
    public sealed class ActivityAttribute : Attribute
    {
        public string Label;
        public LaunchMode LaunchMode;
        public bool MainLauncher;
        public ConfigChanges ConfigurationChanges;
    }

    [AttributeUsage(AttributeTargets.Class, AllowMultiple = true)]
    public sealed class IntentFilterAttribute : Attribute
    {
        public IntentFilterAttribute(string[] actions) { Actions = actions; }

        public string[] Actions { get; }
        public string[] Categories;
        public bool AutoVerify;
        public string DataScheme;
        public string DataHost;
        public string DataPathPrefix;
    }

    public static class Application
    {
        /// <summary>
        /// The app's context on the device: set by the launcher before it starts an activity.
        /// </summary>
        public static Context Context { get; set; }
    }

    public class Activity : Context
    {
        public Activity()
        {
            // An activity runs in the app's context, with its resources and package.
            Resources = Application.Context.Resources;
            PackageName = Application.Context.PackageName;
            PackageManager = Application.Context.PackageManager;
        }

        public Window Window { get; } = new Window();

        /// <summary>
        /// The style that SetTheme set last; 0 while the activity keeps the app's theme.
        /// </summary>
        public int ThemeResId { get; private set; }

        public void SetTheme(int resid) => ThemeResId = resid;

        protected internal virtual void OnCreate(Android.OS.Bundle savedInstanceState) { }

        public virtual void OnRequestPermissionsResult(int requestCode, string[] permissions, Permission[] grantResults) { }
    }

    public static class Instrumentation
    {
        public static void CallActivityOnCreate(Activity activity, Android.OS.Bundle icicle) => activity.OnCreate(icicle);
    }
}

namespace Android.OS
{
    public class Bundle { }

    public static class Build
    {
        public static string Model { get; set; }

        public static class VERSION
        {
            public static BuildVersionCodes SdkInt { get; set; }
        }
    }

    /// <summary>
    /// The API levels that the app names; the device may have any other.
    /// </summary>
    public enum BuildVersionCodes { Lollipop = 21, O = 26 }
}

namespace Android.Runtime
{
    [AttributeUsage(AttributeTargets.Parameter | AttributeTargets.ReturnValue)]
    public sealed class GeneratedEnumAttribute : Attribute { }

    public static class ResourceIdManager
    {
        // The stand-in app has no library resources whose ids need updating.
        public static void UpdateIdValues() { }
    }
}
