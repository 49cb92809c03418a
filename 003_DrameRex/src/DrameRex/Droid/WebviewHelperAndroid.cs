/*
 * Removes all cookies from the shared Android WebView CookieManager, passing no completion
 * callback.
 */
using Android.Webkit;
using Xamarin.Forms;
using DrameRex;

namespace DrameRex.Droid
{
    class WebviewHelperAndroid : IWebViewHelper
    {
        public void DeleteCookies()
        {
            CookieManager.Instance.RemoveAllCookies(null);
        }
    }
}
