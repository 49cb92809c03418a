// Stand-in for Xamarin.Forms' Android platform (Xamarin.Forms.Platform.Android), Xamarin.FormsMaps,
// Xamarin.Essentials' Android Platform and ZXing.Net.Mobile's Android parts, none of which is served
// here: the members that the app calls. Xamarin.Forms itself is the real package: Forms.Init gives it
// what the Android platform gives it and registers the [assembly: ExportRenderer] renderers through
// its own Registrar; LoadApplication shows the app's page and has the renderers of its views made.
using System;
using System.ComponentModel;
using System.IO;
using System.Net.Http;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Threading.Tasks;
using Android.App;
using Android.Content;
using Android.Content.PM;
using Android.Graphics;
using Android.OS;
using Xamarin.Forms.Internals;
using Xamarin.Forms.Platform.Android;

namespace Xamarin.Forms
{
    [AttributeUsage(AttributeTargets.Assembly, AllowMultiple = true)]
    public sealed class ExportRendererAttribute : HandlerAttribute
    {
        public ExportRendererAttribute(Type handler, Type target) : base(handler, target) { }
    }

    public static class Forms
    {
        // The app's own storage on the stand-in device: a folder under the temporary folder.
        class IsolatedStorageFile : IIsolatedStorageFile
        {
            static readonly string root = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "AndroidPlatform")).FullName;

            public Task CreateDirectoryAsync(string path) => Task.FromResult(Directory.CreateDirectory(Path.Combine(root, path)));
            public Task<bool> GetDirectoryExistsAsync(string path) => Task.FromResult(Directory.Exists(Path.Combine(root, path)));
            public Task<bool> GetFileExistsAsync(string path) => Task.FromResult(File.Exists(Path.Combine(root, path)));
            public Task<DateTimeOffset> GetLastWriteTimeAsync(string path) => Task.FromResult<DateTimeOffset>(File.GetLastWriteTimeUtc(Path.Combine(root, path)));
            public Task<Stream> OpenFileAsync(string path, FileMode mode, FileAccess access) => OpenFileAsync(path, mode, access, FileShare.Read);
            public Task<Stream> OpenFileAsync(string path, FileMode mode, FileAccess access, FileShare share) =>
                Task.FromResult<Stream>(new FileStream(Path.Combine(root, path), mode, access, share));
        }

        public static void Init(Context activity, Bundle bundle)
        {
            Device.PlatformServices = new AndroidPlatformServices();
            DependencyService.Register<ISystemResourcesProvider, SystemResourcesProvider>();
            Registrar.RegisterAll(new[] { typeof(ExportRendererAttribute) });
        }

        class SystemResourcesProvider : ISystemResourcesProvider
        {
            public IResourceDictionary GetSystemResources() => new ResourceDictionary();
        }

        class AndroidPlatformServices : IPlatformServices
        {
            static readonly HttpClient http = new HttpClient();

            /// <summary>
            /// This stub treats every caller as the main thread: no invoke is ever required and
            /// BeginInvokeOnMainThread runs the action at once, unlike Android, where Xamarin.Forms
            /// posts it to the main looper.
            /// </summary>
            public bool IsInvokeRequired => false;
            public string RuntimePlatform => Device.Android;
            public OSAppTheme RequestedTheme => OSAppTheme.Light;

            public void BeginInvokeOnMainThread(Action action) => action();
            public Assembly[] GetAssemblies() => AppDomain.CurrentDomain.GetAssemblies();

            // null when the download does not succeed.
            public async Task<Stream> GetStreamAsync(Uri uri, CancellationToken cancellationToken)
            {
                var response = await http.GetAsync(uri, cancellationToken);
                return response.IsSuccessStatusCode ? await response.Content.ReadAsStreamAsync() : null;
            }

            public IIsolatedStorageFile GetUserStoreForApplication() => new IsolatedStorageFile();

            /// <summary>
            /// These services throw NotSupportedException in this stub, whereas Xamarin.Forms on
            /// Android implements each of them.
            /// </summary>
            public string GetHash(string input) => throw new NotSupportedException();
            public string GetMD5Hash(string input) => throw new NotSupportedException();
            public Ticker CreateTicker() => throw new NotSupportedException();
            public double GetNamedSize(NamedSize size, Type targetElementType, bool useOldSizes) => throw new NotSupportedException();
            public Color GetNamedColor(string name) => throw new NotSupportedException();
            public void OpenUriAction(Uri uri) => throw new NotSupportedException();
            public void StartTimer(TimeSpan interval, Func<bool> callback) => throw new NotSupportedException();
            public void QuitApplication() => throw new NotSupportedException();
            public SizeRequest GetNativeSize(VisualElement view, double widthConstraint, double heightConstraint) => throw new NotSupportedException();
        }
    }
}

namespace Xamarin.Forms.Platform.Android
{
    public class ElementChangedEventArgs<TElement> : EventArgs where TElement : Element
    {
        public ElementChangedEventArgs(TElement oldElement, TElement newElement)
        {
            OldElement = oldElement;
            NewElement = newElement;
        }

        public TElement OldElement { get; }
        public TElement NewElement { get; }
    }

    public interface IVisualElementRenderer : IRegisterable
    {
        void SetElement(VisualElement element);
    }

    public static class Platform
    {
        static readonly ConditionalWeakTable<VisualElement, IVisualElementRenderer> renderers = new ConditionalWeakTable<VisualElement, IVisualElementRenderer>();

        public static IVisualElementRenderer GetRenderer(VisualElement bindable) => renderers.TryGetValue(bindable, out var renderer) ? renderer : null;
        public static void SetRenderer(VisualElement bindable, IVisualElementRenderer value) => renderers.AddOrUpdate(bindable, value);
    }

    public class FormsAppCompatActivity : Activity
    {
        public static int ToolbarResource { get; set; }
        public static int TabLayoutResource { get; set; }

        // Like the platform's own OnCreate, this sets the activity's content view, in its theme of now.
        protected internal override void OnCreate(Bundle savedInstanceState)
        {
            base.OnCreate(savedInstanceState);
            Window.ThemeResId = ThemeResId;
        }

        protected void LoadApplication(Application application)
        {
            foreach (var element in ((IElementController)application.MainPage).Descendants())
            {
                var renderer = Registrar.Registered.GetHandlerForObject<IVisualElementRenderer>(element, this);
                if (renderer == null)
                    continue;
                renderer.SetElement((VisualElement)element);
                Platform.SetRenderer((VisualElement)element, renderer);
            }
        }
    }

    public class WebViewRenderer : IVisualElementRenderer, IWebViewDelegate
    {
        public WebViewRenderer(Context context) { Context = context; }

        protected Context Context { get; }
        public WebView Element { get; private set; }
        public global::Android.Webkit.WebView Control { get; private set; }

        public void SetElement(VisualElement element)
        {
            var oldElement = Element;
            Element = (WebView)element;
            Element.PropertyChanged += OnElementPropertyChanged;
            OnElementChanged(new ElementChangedEventArgs<WebView>(oldElement, Element));
        }

        protected virtual global::Android.Webkit.WebView CreateNativeControl()
        {
            var webView = new global::Android.Webkit.WebView(Context);
            webView.Settings.SetSupportMultipleWindows(true);
            return webView;
        }

        protected virtual void OnElementChanged(ElementChangedEventArgs<WebView> e)
        {
            if (Control == null)
                Control = CreateNativeControl();
            Element.Source?.Load(this);
        }

        void OnElementPropertyChanged(object sender, PropertyChangedEventArgs e)
        {
            if (e.PropertyName == WebView.SourceProperty.PropertyName)
                Element.Source?.Load(this);
        }

        public void LoadUrl(string url) => Control.LoadUrl(url);
        /// <summary>
        /// HTML sources throw here, unlike Xamarin.Forms, which loads the HTML into the native
        /// WebView.
        /// </summary>
        public void LoadHtml(string html, string baseUrl) => throw new NotSupportedException();
    }

    public sealed class ImageLoaderSourceHandler
    {
        /// <summary>
        /// Downloads the image of a UriImageSource; null when that fails or gives nothing.
        /// </summary>
        public async Task<Bitmap> LoadImageAsync(ImageSource imagesource, Context context, CancellationToken cancelationToken = default)
        {
            if (!(imagesource is UriImageSource source))
                return null;
            try
            {
                using (var stream = await Device.PlatformServices.GetStreamAsync(source.Uri, cancelationToken))
                {
                    if (stream == null)
                        return null;
                    var bytes = new MemoryStream();
                    await stream.CopyToAsync(bytes, cancelationToken);
                    // The downloaded bytes are kept undecoded, unlike Xamarin.Forms, which decodes
                    // them into an Android bitmap.
                    return bytes.Length == 0 ? null : new Bitmap(bytes.ToArray());
                }
            }
            catch (HttpRequestException)
            {
                return null;
            }
        }
    }
}

namespace Xamarin.Forms.Platform.Android.AppLinks
{
    public static class AndroidAppLinks
    {
        // The stand-in device has no app indexing service to register the app's links with.
        public static void Init(Activity activity) { }
    }
}

namespace Xamarin
{
    public static class FormsMaps
    {
        // The stand-in device has no map service.
        public static void Init(Activity activity, Bundle bundle) { }
    }
}

namespace Xamarin.Essentials
{
    public static class Platform
    {
        public static Activity CurrentActivity { get; private set; }
        public static Context AppContext => Android.App.Application.Context;

        /// <summary>
        /// The last permission results that the activity handed on.
        /// </summary>
        public static (int RequestCode, string[] Permissions, Permission[] GrantResults) PermissionsResult { get; private set; }

        public static void Init(Activity activity, Bundle bundle) => CurrentActivity = activity;

        /// <summary>
        /// Only records the results, whereas Xamarin.Essentials completes its pending permission
        /// requests with them.
        /// </summary>
        public static void OnRequestPermissionsResult(int requestCode, string[] permissions, Permission[] grantResults) =>
            PermissionsResult = (requestCode, permissions, grantResults);
    }
}

namespace ZXing.Net.Mobile.Forms.Android
{
    public static class Platform
    {
        // The stand-in has no scanner views to register.
        public static void Init() { }
    }
}

namespace ZXing.Net.Mobile.Android
{
    public static class PermissionsHandler
    {
        /// <summary>
        /// The last permission results that the activity handed on.
        /// </summary>
        public static (int RequestCode, string[] Permissions, Permission[] GrantResults) PermissionsResult { get; private set; }

        /// <summary>
        /// Only records the results, whereas ZXing.Net.Mobile completes its pending camera
        /// permission request.
        /// </summary>
        public static void OnRequestPermissionsResult(int requestCode, string[] permissions, Permission[] grantResults) =>
            PermissionsResult = (requestCode, permissions, grantResults);
    }
}
