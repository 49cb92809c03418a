/*
 * Registers a renderer for every Xamarin.Forms WebView on Android. When the native control is
 * created, it turns off multiple-window support. Once an element is attached, it appends "
 * DrameRex" to the default user agent string.
 */
using Android.Content;
using CustomRenderer.Android;
using Xamarin.Forms.Platform.Android;

[assembly: Xamarin.Forms.ExportRenderer(typeof(Xamarin.Forms.WebView), typeof(UserAgentWebViewRenderer))]

namespace CustomRenderer.Android
{
    internal class UserAgentWebViewRenderer : WebViewRenderer
    {
        public UserAgentWebViewRenderer(Context context) : base(context) { }

        protected override global::Android.Webkit.WebView CreateNativeControl()
        {
            var nativeControl = base.CreateNativeControl();
            nativeControl.Settings.SetSupportMultipleWindows(false);
            return nativeControl;
        }

        protected override void OnElementChanged(ElementChangedEventArgs<Xamarin.Forms.WebView> e)
        {
            base.OnElementChanged(e);

            if (Control != null)
            {
                // The existing agent string is kept and the marker added after a space, so pages
                // still see the normal browser agent plus this suffix.
                Control.Settings.UserAgentString = Control.Settings.UserAgentString + " DrameRex";
            }
        }
    }
}
