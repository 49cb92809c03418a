using System;
using System.Net;
using FenveVel.ServiceModel;
using ServiceStack;
using Xamarin.Forms;

namespace DrameRex
{
    /// <summary>
    /// De club app: een pagina met de site van de club in een WebView.
    /// </summary>
    public class App : Application
    {
        readonly WebView webView = new WebView();

        public App()
        {
            MainPage = new ContentPage { Content = webView };
        }

        /// <summary>
        /// Haalt de gegevens van de club op bij de FenveVel API en toont de site van de club.
        /// </summary>
        public void Start()
        {
            try
            {
                Config.KlantDetails = new JsonServiceClient(Config.ApiUrl)
                    .Get(new KlantDetails { KlantAfkorting = Config.KlantAfkorting });
            }
            catch (Exception ex) when (ex is WebException || ex is WebServiceException)
            {
                // An unreachable API or an unknown club leaves the details empty; the app still starts.
                Config.KlantDetails = null;
            }

            if (Config.KlantDetails != null)
                webView.Source = Config.KlantDetails.Url;
        }
    }
}
